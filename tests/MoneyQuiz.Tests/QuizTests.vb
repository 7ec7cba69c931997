Imports Xunit

Public Class QuizTests

    <Fact>
    Public Sub GradingMarksEachAnswerAndCountsTheRightOnes()
        Dim quiz = StartQuiz("RadioButtonCC", "Ann")

        ' Question k is answered with choice k, so each of the five buttons is read once.
        Assert.Equal({"You have reached the end of this quiz"}, Answer(quiz, 1, 2, 3, 4, 5))

        ' After the fifth answer the quiz swaps Next question for the report button.
        Assert.True(quiz.ButtonREPORT.Visible)
        Assert.False(quiz.ButtonQ1.Visible)
        ' Label24 down to Label20 hold the verdicts for questions 1 to 5 in that order; with
        ' choice k on question k, only questions 1 and 5 are marked correct.
        Assert.Equal({"Correct", "Wrong", "Wrong", "Wrong", "Correct"},
                     {quiz.Label24.Text, quiz.Label23.Text, quiz.Label22.Text, quiz.Label21.Text, quiz.Label20.Text})
        ' These labels are expected to show the texts of the five chosen answers, read once from
        ' each button.
        Assert.Equal({"you begin being charged interest immediately.", "pay off one credit card amount before others are paid",
                      "pay $500 to card A and $500 to card B", "10", "all of the above"},
                     {quiz.Label8.Text, quiz.Label10.Text, quiz.Label13.Text, quiz.Label11.Text, quiz.Label15.Text})
        Assert.Equal("combine several debts into one payment", quiz.Label9.Text)
        ' Two of the five verdicts are Correct, so the count is 2.
        Assert.Equal(2, quiz.NumberOfCorrectAnswers)
    End Sub

    <Fact>
    Public Sub NextNeedsAChoiceAndThenMovesTheCount()
        Dim quiz = StartQuiz("RadioButtonret", "Ann")

        ' Choice 0 presses Next with nothing checked, which gives the prompt and leaves the
        ' question and the 0/5 counter unchanged.
        Assert.Equal({"Please select one of the choices"}, Answer(quiz, 0))
        Assert.StartsWith("Question 1:", quiz.LabelQ1.Text)
        Assert.Equal("0/5", quiz.Label27.Text)

        ' An empty list means that a checked choice moves on without any message box.
        Assert.Empty(Answer(quiz, 2))
        Assert.StartsWith("Question 2:", quiz.LabelQ1.Text)
        Assert.Equal("of any age", quiz.RadioButton15.Text)
        ' The choice is cleared on each move, so every answer has to check a button again.
        Assert.False(quiz.RadioButton12.Checked)
        Assert.Equal("1/5", quiz.Label27.Text)
        Assert.Equal(1, quiz.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub ElapsedTimeStopsAtItsMaximum()
        Dim quiz = StartQuiz("RadioButtonMut", "Ann")
        Assert.True(quiz.Timer1.Enabled)

        ' Calling the handler 181 times runs the ticks without waiting for real time, and the bar
        ' is expected to be full with the timer stopped by then.
        For tick = 1 To 181
            quiz.Timer1_Tick(quiz.Timer1, EventArgs.Empty)
        Next

        Assert.False(quiz.Timer1.Enabled)
        Assert.Equal(quiz.ProgressBar2.Maximum, quiz.ProgressBar2.Value)
    End Sub

    <Fact>
    Public Sub BackFromTheQuizShowsTheMainScreenAndALaterQuizStartsAtQuestionOne()
        Dim quiz = StartQuiz("RadioButtonmortg", "Ann")
        ' One answer moves the quiz off its start, so the later checks show that a new start goes
        ' back to question 1.
        Answer(quiz, 5)

        quiz.ButtonBack.PerformClick()

        Assert.True(Forms.Form1.Visible)
        ' The closed quiz is disposed, so the next Start gets a new FormQ1CC that loads from its
        ' first question again.
        Assert.True(quiz.IsDisposed)
        Forms.Form1.ButtonStart.PerformClick()
        Assert.StartsWith("Question 1:", Forms.FormQ1CC.LabelQ1.Text)
        Assert.Equal("0/5", Forms.FormQ1CC.Label27.Text)
    End Sub
End Class
