''' <summary>
''' Runs a five-question multiple-choice quiz on one form and scores it. On load, the text in
''' Form1's RichTextBox1 picks one of four fixed question tables, and cc is pointed at that table;
''' every later step reads and writes through cc. Each click of ButtonQ1 stores the checked choice
''' in column 7 of the current row and advances the row index i. It then either shows the next row
''' or, after the fifth answer, hides the question controls, shows the result labels and counts
''' matches between columns 6 and 7. ButtonREPORT then shows Form5 and puts the form back to its
''' start layout, while Timer1 raises ProgressBar2 once per tick for up to 180 ticks.
''' </summary>
Public Class FormQ1CC

    ''' <summary>
    ''' Working table that every other method reads, with 5 rows (bounds 0 to 4) and 8 columns
    ''' (bounds 0 to 7), one row per question. Column 0 holds the question, columns 1 to 5 the five
    ''' choices, column 6 the correct choice's text and column 7 the text the user picked. The load
    ''' handler replaces it with one of the four tables below by reference assignment, so answers
    ''' written through cc go into that chosen array.
    ''' </summary>
    Public cc(,) As String = New String(4, 7) {{"", "", "", "", "", "", "", ""}, {"", "", "", "", "", "", "", ""}, {"", "", "", "", "", "", "", ""}, {"", "", "", "", "", "", "", ""}, {"", "", "", "", "", "", "", ""}}
    ''' <summary>
    ''' Credit card quiz in the same layout as cc. Column 6 must match one of columns 1 to 5
    ''' character for character, because scoring compares the picked radio button caption with it by
    ''' plain string equality. The starting text in column 7 is overwritten by the user's answer
    ''' before scoring reads it.
    ''' </summary>
    Public cc1(,) As String = New String(4, 7) {{"Question 1: What is the typical grace period you have to pay off a cash advance before interest begins being charged?", "you begin being charged interest immediately.", "usually 10 days, it depends on the credit card.", "usually 15 days, it depends on the credit card.", "usually 30 days, it depends on the credit card.", "usually 2 months, it depends on the credit card.", "you begin being charged interest immediately.", "yourans11"}, {"Question 2: The purpose of a consolidation loan is to:", "decrease the balance owed", "pay off one credit card amount before others are paid", "combine several debts into one payment", "accumulate airline points and cashback", "reduce the amount owed for federal income taxes", "combine several debts into one payment", "yourans12"}, {"Question 3: If you owe $1,000 on card A at 10% and $10,000 on card B at 15% and have $1,000 to pay off some of your debt, what is the best choice:", "pay off card A", "decrease your card B balance", "pay $500 to card A and $500 to card B", "pay $300 to card A and $700 to card B", "pay $700 to card A and $300 to card B", "decrease your card B balance", "yourans13"}, {"Question 4: How many credit cards had the average American family in 2008?", "7", "8", "9", "10", "11", "8", "yourans14"}, {"Question 5: Which of the following is likely to raise your APR automatically?", "you went over your credit limit on another card", "you applied for and received a mortgage", "you failed to make a payement to another creditor", "you applied for and received a loan", "all of the above", "all of the above", "yourans15"}}
    ''' <summary>
    ''' Retirement quiz in the cc layout. Choice texts, leading spaces included, become radio button
    ''' captions exactly, so any edit to a correct choice must also be made in column 6 of the same
    ''' row, or that question can never score as correct.
    ''' </summary>
    Public ret(,) As String = New String(4, 7) {{"Question 1: Roth 401k contributions you make must remain in the plan for minimum of 'x' years in order for the lump-sum earnings to be tax-free at the time of withdrawal, where x is:", "4 years", "5 years", "6 years", "7 years", "8 years", "5 years", "yourans11"}, {"Question 2: A Rollover IRA is available for individuals:", "under 60 years", "over 24 years", "under 70 years", "under 65 years", "of any age", "of any age", "yourans12"}, {"Question 3: Roth IRAs are characterized by:", "tax free growth potential", "contributions are not tax-deductible", "no mandatory distributions during the Roth IRA's holder lifetime", " an annual contribution limit", "all of the above", "all of the above", "yourans13"}, {"Question 4: A defined-benefit plan is an employer-sponsored retirement plan where employee benefits are sorted out based on a formula using factors such as:", "return of investements", "salary history and duration of employment", "salary history and contributions to other retirement plans", "financial results of the employer", "none of the above", "salary history and duration of employment", "yourans14"}, {"Question 5: A small business 401k is also known by this name:", "Roth IRA", "IRA", "401k", "Individual K", "Roth 401k", "Individual K", "trans15"}}
    ''' <summary>
    ''' Mortgage quiz in the cc layout. For example, row 1's correct text "25%" is choice 3 of that
    ''' row, so checking RadioButton13 on the second question stores "25%" in column 7 and scores as
    ''' correct.
    ''' </summary>
    Public mortg(,) As String = New String(4, 7) {{"Question 1:If you want your payment to remain the exact same amount every month for the life of your loan, what kind of loan would you apply for?", "interest only loan", "2/28 ARM", "5/1 Libor ARM", "30/15 balloon loan", "30-year fixed loan", "30-year fixed loan", "yourans11"}, {"Question 2: If a borrower's home is worth $200,000 and they wish to borrow $50,000 then the loan-to-value is:", "20%", "75%", "25%", "400%", "50%", "25%", "yourans12"}, {"Question 3: When you pay points, you pay interest in a lump sum upfront to get a lower rate on your fixed rate mortgage. Each point costs:", "5% of the mortgage amount", "2% of the mortgage amount", "1% of the mortgage amount", ".5% of the mortgage amount", ".1% of the mortgage amount", "1% of the mortgage amount", "yourans13"}, {"Question 4: A reverse mortgage is:", "a mortgage used by the elderly that provides income as long as they live", "another name for a baloon mortgage", "a residential loan with a fixed interest rate that is below market", "a mortgage used to finance the purchase of a property", "a mortgage that allows the lender to share in part of the income", "a mortgage used by the elderly that provides income as long as they live", "yourans14"}, {"Question 5: Which of the following is an excellent credit score?", "780", "930", "440", "100", "660", "780", "trans15"}}
    ''' <summary>
    ''' Mutual funds quiz in the cc layout. Because only text is compared, two choices in a row with
    ''' the same text would both score as correct, whichever button held them.
    ''' </summary>
    Public mut(,) As String = New String(4, 7) {{"Question 1:Y Share Mutual Funds:", "aim to achieve twice or three times the daily return", "are made up of a mix of value and growth stocks", "can be owned by employees of the fund's management company", "usually have a high minimum investment", "none of the above", "usually have a high minimum investment", "yourans11"}, {"Question 2: A Crossover Fund is an investment fund:", "that has investment holdings in both public and private equity", "that invests in both stocks and bonds", "that has investment holdings in relatively large number and variety of common stocks", "that has investment holdings in multiple countries", "all of the above", "that has investment holdings in both public and private equity", "yourans12"}, {"Question 3: Mutual funds are considered no- load if the 12-b fees don't exceed:", ".5%", ".25%", "1%", ".15%", "2.5%", ".25%", "yourans13"}, {"Question 4: The Morningstar Risk Rating measures:", "the risk of individual stocks", "the 50-day average of a mutual fund", "how often a fund makes money compared to the S&P 500 return", "how often a fund makes money compared to the T-bill return", "how often a fund loses money compared to the T-bill return", "how often a fund loses money compared to the T-bill return", "yourans14"}, {"Question 5: Each share of a Standard & Poor's depositary receipt trades at roughly:", "ten times the dollar-value level of the S&P 500", "the dollar-value level of the S&P 500", "one hundredth of the dollar-value level of the S&P 500", "one tenth of the dollar-value level of the S&P 500", "one thousandth of the dollar-value level of the S&P 500", "one tenth of the dollar-value level of the S&P 500", "trans15"}}


    ''' <summary>
    ''' Row of cc currently on screen: 0 to 4 while questions remain, and 5 once the last answer is
    ''' stored. Apart from the increments in ButtonQ1_Click it is only set back to 0 in
    ''' ButtonREPORT_Click.
    ''' </summary>
    Dim i As Integer = 0
    ''' <summary>
    ''' Column offset added to every column index. No shown code changes it from 0, so cc(i, j + k)
    ''' reads column k of row i.
    ''' </summary>
    Dim j As Integer = 0
    ''' <summary>
    ''' Public so that other forms can read the score. It is rebuilt from 0 at the end of each quiz
    ''' and set to 0 again in ButtonREPORT_Click.
    ''' </summary>
    Public NumberOfCorrectAnswers As Integer = 0
    ''' <summary>
    ''' Tick count for Timer1. Timer1_Tick stops the timer once this reaches 180.
    ''' </summary>
    Dim counter As Integer = 0                                              'Timer variable


    'EACH RADIO BUTTON CLICK ONSEQUENTLY SAVES THE LAST ANSWER ASSIGNED TO
    'CURRENT CHECKED RADIO BUTTON
    Public Sub ButtonQ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQ1.Click
        'INCREMENT BY ONE EVERYTIME BUTTON IS CLICKED AND ASSIGN THE VALUE OF CHECKED BUTTON TO 
        'COLUMN 8 OF TABLE CC(I,7)
        If RadioButton11.Checked = True Then
            ' The ElseIf chain tests RadioButton11 to RadioButton15 in that order and records the
            ' first checked one. A click with none checked falls to the final Else, shows a prompt
            ' and leaves i unchanged. The answer is stored in row i before i moves on, so column 7
            ' of that row holds the answer to the question that was on screen.
            cc(i, 7) = RadioButton11.Text
            ' Unchecking makes the next question start with no choice selected. Without it, the
            ' same button would stay checked and a second click would record the same button again
            ' for the next question.
            RadioButton11.Checked = False
            ' i now equals the number of questions answered. For example, answering the third
            ' question (row 2) makes i = 3, and the next row to show is row 3.
            i = i + 1
            'DETERMINES IF WE ARE AT THE END OF QUIZ THAT IS IF i=5
            If i = 5 Then 'i reached the end of quizz
                ' The value is set to 5 outright rather than incremented, so the bar reads full
                ' whatever count the earlier per-question increments reached.
                ProgressBar1.Value = 5
                ' Shows "5/5". The label is hidden a few lines below, so this text is seen only
                ' while the message box is open.
                Label27.Text = i & "/5"
                ' MsgBox is modal, so the result labels below are filled only after the user
                ' dismisses it.
                MsgBox("You have reached the end of this quiz")
                'WHEN WE ARE AT THE END MAKE THE QUESTION CONTROLS DISSAPEAR FROM FORM
                ButtonQ1.Visible = False
                LabelQ1.Visible = False
                RadioButton11.Visible = False
                RadioButton12.Visible = False
                RadioButton13.Visible = False
                RadioButton14.Visible = False
                RadioButton15.Visible = False
                ' This is the only place the report button is made visible, and the load handler
                ' hides it, so the report cannot open before all five answers exist.
                ButtonREPORT.Visible = True
                Label27.Visible = False
                Label25.Visible = False
                ProgressBar1.Visible = False
                ProgressBar2.Visible = False
                ' Label1 to Label24 form the results grid that stays hidden during the quiz.
                ' Label7, Label9, Label14, Label12 and Label16 already hold the correct answers,
                ' set once by the load handler.
                Label1.Visible = True
                Label2.Visible = True
                Label3.Visible = True
                Label4.Visible = True
                Label5.Visible = True
                Label6.Visible = True
                Label7.Visible = True
                Label8.Visible = True
                Label9.Visible = True
                Label10.Visible = True
                Label11.Visible = True
                Label12.Visible = True
                Label13.Visible = True
                Label14.Visible = True
                Label15.Visible = True
                Label16.Visible = True
                Label17.Visible = True
                Label18.Visible = True
                Label19.Visible = True
                Label20.Visible = True
                Label21.Visible = True
                Label22.Visible = True
                Label23.Visible = True
                Label24.Visible = True

                'SET TEXT OF LABELS CONTAINING USER'S ANSWERS TO ACTUAL USER'S ANSWERS
                Label8.Text = cc(0, 7)
                Label10.Text = cc(1, 7)
                Label13.Text = cc(2, 7)
                Label11.Text = cc(3, 7)
                Label15.Text = cc(4, 7)
                'INITIALIZE THE VARIABLE THAT COUNTS THE NUMBER OF CORRECT ANSWERS
                NumberOfCorrectAnswers = 0

                'COMPARE CORRECT ANSWER COLUMN WITH USER'S ANSWER COLUMN AND DETERMINE WHETHER
                'ANSWER IS CORRECT OR WRONG; SET LABELS EQUAL TO CORRECT OR WRONG
                If cc(0, 7) = cc(0, 6) Then
                    Label24.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label24.Text = "Wrong"
                End If
                ' For example, picking "combine several debts into one payment" on credit card
                ' question 2 makes cc(1, 7) equal cc(1, 6), so Label23 shows Correct and the count
                ' goes from its current value up by 1.
                If cc(1, 7) = cc(1, 6) Then
                    Label23.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label23.Text = "Wrong"
                End If
                If cc(2, 7) = cc(2, 6) Then
                    Label22.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label22.Text = "Wrong"
                End If
                ' For credit card question 4, checking RadioButton12 stores "8" in cc(3, 7). That
                ' equals cc(3, 6), so Label21 reads Correct. Checking "7" instead leaves the count
                ' unchanged and shows Wrong.
                If cc(3, 7) = cc(3, 6) Then
                    Label21.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label21.Text = "Wrong"
                End If

                ' Every row 0 to 4 has its column 7 written before i can reach 5, so all five
                ' comparisons here use this run's answers.
                If cc(4, 7) = cc(4, 6) Then
                    Label20.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label20.Text = "Wrong"
                End If
            Else
                'IF i IS NOT EQUAL TO 5 AND USER IS NOT AT THE END OF QUIZZ THEN MOVE ONTO
                'THE NEXT QUESTION AND GO HERE
                LabelQ1.Text = cc(i, j) 'MOVES ONTO NEXT QUESTION
                ' Only the captions change, and the same five buttons are reused for every
                ' question, so button k always carries column k of the current row.
                RadioButton11.Text = cc(i, j + 1)
                RadioButton12.Text = cc(i, j + 2)
                RadioButton13.Text = cc(i, j + 3)
                RadioButton14.Text = cc(i, j + 4)
                RadioButton15.Text = cc(i, j + 5)
                ' The bar rises by one for each new question shown. Four answers lead to four
                ' increments before the final answer sets the bar to 5.
                ProgressBar1.Value = ProgressBar1.Value + 1
                ' Shows the answered count. For example, after the second answer i = 2 and the
                ' label reads "2/5".
                Label27.Text = i & "/5"
            End If
        ElseIf RadioButton12.Checked = True Then
            'IF RADIO2 IS CLICKED INSTEAD OF RADIO 1
            cc(i, 7) = RadioButton12.Text
            ' Same steps as the RadioButton11 branch, using RadioButton12's caption (choice 2,
            ' column 2) as the answer. Each of the five branches copies the end-of-quiz and
            ' next-question code in full, so a change to one must be made in all five.
            RadioButton12.Checked = False
            i = i + 1
            ' When i reaches 5, this branch runs the same hiding, labelling and scoring as the
            ' first branch. The order of the hide statements differs but has no effect on the
            ' result.
            If i = 5 Then 'i reached the end of quizz
                ProgressBar1.Value = 5
                Label27.Text = i & "/5"
                MsgBox("You have reached the end of this quiz")
                LabelQ1.Visible = False
                ButtonQ1.Visible = False
                RadioButton11.Visible = False
                RadioButton12.Visible = False
                RadioButton13.Visible = False
                RadioButton14.Visible = False
                RadioButton15.Visible = False
                ButtonREPORT.Visible = True
                Label27.Visible = False
                Label25.Visible = False
                ProgressBar1.Visible = False
                ProgressBar2.Visible = False
                Label1.Visible = True
                Label2.Visible = True
                Label3.Visible = True
                Label4.Visible = True
                Label5.Visible = True
                Label6.Visible = True
                Label7.Visible = True
                Label8.Visible = True
                Label9.Visible = True
                Label10.Visible = True
                Label11.Visible = True
                Label12.Visible = True
                Label13.Visible = True
                Label14.Visible = True
                Label15.Visible = True
                Label16.Visible = True
                Label17.Visible = True
                Label18.Visible = True
                Label19.Visible = True
                Label20.Visible = True
                Label21.Visible = True
                Label22.Visible = True
                Label23.Visible = True
                Label24.Visible = True

                ' Same answer-label mapping as the first branch: question 3's pick goes to Label13
                ' and question 4's pick goes to Label11.
                Label8.Text = cc(0, 7)
                Label10.Text = cc(1, 7)
                Label13.Text = cc(2, 7)
                Label11.Text = cc(3, 7)
                Label15.Text = cc(4, 7)
                'INITIALIZE THE VARIABLE THAT COUNTS THE NUMBER OF CORRECT ANSWERS
                NumberOfCorrectAnswers = 0

                'COMPARE CORRECT ANSWER COLUMN WITH USER'S ANSWER COLUMN AND DETERMINE WHETHER
                'ANSWER IS CORRECT OR WRONG; SET LABELS EQUAL TO CORRECT OR WRONG
                If cc(0, 7) = cc(0, 6) Then
                    Label24.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label24.Text = "Wrong"
                End If
                If cc(1, 7) = cc(1, 6) Then
                    Label23.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label23.Text = "Wrong"
                End If
                If cc(2, 7) = cc(2, 6) Then
                    Label22.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label22.Text = "Wrong"
                End If
                If cc(3, 7) = cc(3, 6) Then
                    Label21.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label21.Text = "Wrong"
                End If

                If cc(4, 7) = cc(4, 6) Then
                    Label20.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label20.Text = "Wrong"
                End If
            Else : LabelQ1.Text = cc(i, j) 'MOVES ONTO NEXT QUESTION
                ' Loads row i into the question label and the five captions, exactly as the first
                ' branch does.
                RadioButton11.Text = cc(i, j + 1)
                RadioButton12.Text = cc(i, j + 2)
                RadioButton13.Text = cc(i, j + 3)
                RadioButton14.Text = cc(i, j + 4)
                RadioButton15.Text = cc(i, j + 5)
                ProgressBar1.Value = ProgressBar1.Value + 1
                Label27.Text = i & "/5"
            End If
        ElseIf RadioButton13.Checked = True Then
            'IF RADIO3 IS CHECKED
            cc(i, 7) = RadioButton13.Text
            ' RadioButton13 stores choice 3 (column 3). For example, the mortgage question 3
            ' answer "1% of the mortgage amount" sits in this column and scores as correct.
            RadioButton13.Checked = False
            i = i + 1
            If i = 5 Then 'If i reached the end of quizz i.e. if the next question is in 6th row
                ProgressBar1.Value = 5
                Label27.Text = i & "/5"
                MsgBox("You have reached the end of this quiz")
                ButtonQ1.Visible = False
                LabelQ1.Visible = False
                RadioButton11.Visible = False
                RadioButton12.Visible = False
                RadioButton13.Visible = False
                RadioButton14.Visible = False
                RadioButton15.Visible = False
                ButtonREPORT.Visible = True
                Label27.Visible = False
                Label25.Visible = False
                ProgressBar1.Visible = False
                ProgressBar2.Visible = False
                Label1.Visible = True
                Label2.Visible = True
                Label3.Visible = True
                Label4.Visible = True
                Label5.Visible = True
                Label6.Visible = True
                Label7.Visible = True
                Label8.Visible = True
                Label9.Visible = True
                Label10.Visible = True
                Label11.Visible = True
                Label12.Visible = True
                Label13.Visible = True
                Label14.Visible = True
                Label15.Visible = True
                Label16.Visible = True
                Label17.Visible = True
                Label18.Visible = True
                Label19.Visible = True
                Label20.Visible = True
                Label21.Visible = True
                Label22.Visible = True
                Label23.Visible = True
                Label24.Visible = True

                ' The same five answer labels are filled here, so the grid looks the same
                ' whichever button gave the last answer.
                Label8.Text = cc(0, 7)
                Label10.Text = cc(1, 7)
                Label13.Text = cc(2, 7)
                Label11.Text = cc(3, 7)
                Label15.Text = cc(4, 7)
                'INITIALIZE THE VARIABLE THAT COUNTS THE NUMBER OF CORRECT ANSWERS
                NumberOfCorrectAnswers = 0

                'COMPARE CORRECT ANSWER COLUMN WITH USER'S ANSWER COLUMN AND DETERMINE WHETHER
                'ANSWER IS CORRECT OR WRONG; SET LABELS EQUAL TO CORRECT OR WRONG
                If cc(0, 7) = cc(0, 6) Then
                    Label24.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label24.Text = "Wrong"
                End If
                If cc(1, 7) = cc(1, 6) Then
                    Label23.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label23.Text = "Wrong"
                End If
                If cc(2, 7) = cc(2, 6) Then
                    Label22.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label22.Text = "Wrong"
                End If
                If cc(3, 7) = cc(3, 6) Then
                    Label21.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label21.Text = "Wrong"
                End If

                If cc(4, 7) = cc(4, 6) Then
                    Label20.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label20.Text = "Wrong"
                End If
            Else : LabelQ1.Text = cc(i, j) 'MOVES ONTO NEXT QUESTION
                ' Moves to the next row, with the same column offsets as the other branches.
                RadioButton11.Text = cc(i, j + 1)
                RadioButton12.Text = cc(i, j + 2)
                RadioButton13.Text = cc(i, j + 3)
                RadioButton14.Text = cc(i, j + 4)
                RadioButton15.Text = cc(i, j + 5)
                ProgressBar1.Value = ProgressBar1.Value + 1
                Label27.Text = i & "/5"
            End If
        ElseIf RadioButton14.Checked = True Then 'If radio 4 is checked
            cc(i, 7) = RadioButton14.Text
            ' RadioButton14 stores choice 4 (column 4). For example, "Individual K" on retirement
            ' question 5 is found here.
            RadioButton14.Checked = False
            i = i + 1
            If i = 5 Then 'I reached the end of my quizz
                ProgressBar1.Value = 5
                Label27.Text = i & "/5"
                MsgBox("You have reached the end of this quiz")
                LabelQ1.Visible = False
                ButtonQ1.Visible = False
                RadioButton11.Visible = False
                RadioButton12.Visible = False
                RadioButton13.Visible = False
                RadioButton14.Visible = False
                RadioButton15.Visible = False
                ButtonREPORT.Visible = True
                Label27.Visible = False
                Label25.Visible = False
                ProgressBar1.Visible = False
                ProgressBar2.Visible = False
                Label1.Visible = True
                Label2.Visible = True
                Label3.Visible = True
                Label4.Visible = True
                Label5.Visible = True
                Label6.Visible = True
                Label7.Visible = True
                Label8.Visible = True
                Label9.Visible = True
                Label10.Visible = True
                Label11.Visible = True
                Label12.Visible = True
                Label13.Visible = True
                Label14.Visible = True
                Label15.Visible = True
                Label16.Visible = True
                Label17.Visible = True
                Label18.Visible = True
                Label19.Visible = True
                Label20.Visible = True
                Label21.Visible = True
                Label22.Visible = True
                Label23.Visible = True
                Label24.Visible = True

                ' The answer labels are filled from column 7 after the message box closes, the
                ' same as in the other branches.
                Label8.Text = cc(0, 7)
                Label10.Text = cc(1, 7)
                Label13.Text = cc(2, 7)
                Label11.Text = cc(3, 7)
                Label15.Text = cc(4, 7)
                'INITIALIZE THE VARIABLE THAT COUNTS THE NUMBER OF CORRECT ANSWERS
                NumberOfCorrectAnswers = 0

                'COMPARE CORRECT ANSWER COLUMN WITH USER'S ANSWER COLUMN AND DETERMINE WHETHER
                'ANSWER IS CORRECT OR WRONG; SET LABELS EQUAL TO CORRECT OR WRONG
                If cc(0, 7) = cc(0, 6) Then
                    Label24.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label24.Text = "Wrong"
                End If
                If cc(1, 7) = cc(1, 6) Then
                    Label23.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label23.Text = "Wrong"
                End If
                If cc(2, 7) = cc(2, 6) Then
                    Label22.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label22.Text = "Wrong"
                End If
                If cc(3, 7) = cc(3, 6) Then
                    Label21.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label21.Text = "Wrong"
                End If

                If cc(4, 7) = cc(4, 6) Then
                    Label20.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label20.Text = "Wrong"
                End If
            Else : LabelQ1.Text = cc(i, j) 'MOVES ONTO NEXT QUESTION
                ' The captions for row i are set in the same column order as the load handler, so
                ' a button keeps the same choice number on every question.
                RadioButton11.Text = cc(i, j + 1)
                RadioButton12.Text = cc(i, j + 2)
                RadioButton13.Text = cc(i, j + 3)
                RadioButton14.Text = cc(i, j + 4)
                RadioButton15.Text = cc(i, j + 5)
                ProgressBar1.Value = ProgressBar1.Value + 1
                Label27.Text = i & "/5"
            End If
        ElseIf RadioButton15.Checked = True Then
            cc(i, 7) = RadioButton15.Text
            ' RadioButton15 stores choice 5 (column 5). For example, "all of the above" on credit
            ' card question 5 and "30-year fixed loan" on mortgage question 1 are found here.
            RadioButton15.Checked = False
            i = i + 1
            If i = 5 Then 'I reached the end of my quizz
                ProgressBar1.Value = 5
                Label27.Text = i & "/5"
                MsgBox("You have reached the end of this quiz")
                LabelQ1.Visible = False
                ButtonQ1.Visible = False
                RadioButton11.Visible = False
                RadioButton12.Visible = False
                RadioButton13.Visible = False
                RadioButton14.Visible = False
                RadioButton15.Visible = False
                ButtonREPORT.Visible = True
                Label27.Visible = False
                Label25.Visible = False
                ProgressBar1.Visible = False
                ProgressBar2.Visible = False
                Label1.Visible = True
                Label2.Visible = True
                Label3.Visible = True
                Label4.Visible = True
                Label5.Visible = True
                Label6.Visible = True
                Label7.Visible = True
                Label8.Visible = True
                Label9.Visible = True
                Label10.Visible = True
                Label11.Visible = True
                Label12.Visible = True
                Label13.Visible = True
                Label14.Visible = True
                Label15.Visible = True
                Label16.Visible = True
                Label17.Visible = True
                Label18.Visible = True
                Label19.Visible = True
                Label20.Visible = True
                Label21.Visible = True
                Label22.Visible = True
                Label23.Visible = True
                Label24.Visible = True

                ' The answer labels are filled here too, so the results grid is complete whichever
                ' of the five buttons ends the quiz.
                Label8.Text = cc(0, 7)
                Label10.Text = cc(1, 7)
                Label13.Text = cc(2, 7)
                Label11.Text = cc(3, 7)
                Label15.Text = cc(4, 7)
                'INITIALIZE THE VARIABLE THAT COUNTS THE NUMBER OF CORRECT ANSWERS
                NumberOfCorrectAnswers = 0

                'COMPARE CORRECT ANSWER COLUMN WITH USER'S ANSWER COLUMN AND DETERMINE WHETHER
                'ANSWER IS CORRECT OR WRONG; SET LABELS EQUAL TO CORRECT OR WRONG
                If cc(0, 7) = cc(0, 6) Then
                    Label24.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label24.Text = "Wrong"
                End If
                If cc(1, 7) = cc(1, 6) Then
                    Label23.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label23.Text = "Wrong"
                End If
                If cc(2, 7) = cc(2, 6) Then
                    Label22.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label22.Text = "Wrong"
                End If
                If cc(3, 7) = cc(3, 6) Then
                    Label21.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label21.Text = "Wrong"
                End If

                If cc(4, 7) = cc(4, 6) Then
                    Label20.Text = "Correct"
                    NumberOfCorrectAnswers += 1
                Else : Label20.Text = "Wrong"
                End If
            Else : LabelQ1.Text = cc(i, j) 'MOVES ONTO NEXT QUESTION
                ' Shows the next row, with column offsets identical to the other branches.
                RadioButton11.Text = cc(i, j + 1)
                RadioButton12.Text = cc(i, j + 2)
                RadioButton13.Text = cc(i, j + 3)
                RadioButton14.Text = cc(i, j + 4)
                RadioButton15.Text = cc(i, j + 5)
                ProgressBar1.Value = ProgressBar1.Value + 1
                Label27.Text = i & "/5"
            End If
        Else : MsgBox("Please select one of the choices")
        End If
    End Sub


    'LOADS THE FORM; POPULATES THE VARIABLES
    Public Sub FormQ1CC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' This centres the form on the display that holds it. Only X and Y are applied because of
        ' BoundsSpecified.Location. For example, a 1920 by 1080 display and an 832 by 532 form
        ' give X = left + 960 - 416 = left + 544 and Y = top + 540 - 266 = top + 274, where left
        ' and top are the display's origin.
        SetBounds(Screen.GetBounds(Me).X + Screen.GetBounds(Me).Width / 2 - Width / 2, Screen.GetBounds(Me).Y + Screen.GetBounds(Me).Height / 2 - Height / 2, Width, Height, BoundsSpecified.Location)

        ' Only exact prompt text selects a table, so any change to Form1's wording must be matched
        ' here. If the text matches none of the four prompts, cc keeps its starting table and
        ' Me.Text is not changed.
        If Form1.RichTextBox1.Text = "Check your credit cards knowledge" Then
            ' cc and cc1 now refer to the same array, so answers written to cc(i, 7) are stored in
            ' cc1's column 7.
            cc = cc1
            Me.Text = "Credit Cards Quiz"
        End If

        If Form1.RichTextBox1.Text = "Take a retirement quiz" Then
            cc = ret
            Me.Text = "Retirement Quiz"
        End If

        If Form1.RichTextBox1.Text = "Check your mortgage smarts with this quiz" Then
            cc = mortg
            Me.Text = "Mortgage Quiz"
        End If

        If Form1.RichTextBox1.Text = "Are you a mutual funds wizz?" Then
            cc = mut
            Me.Text = "Mutual Funds Quiz"
        End If

        'SETS THE LABELS TO VALUE OF FIRST QUESTION IN MATRIX AND CORRESPONDING ANSWERS
        LabelQ1.Text = cc(i, j)
        RadioButton11.Text = cc(i, j + 1)
        RadioButton12.Text = cc(i, j + 2)
        RadioButton13.Text = cc(i, j + 3)
        RadioButton14.Text = cc(i, j + 4)
        RadioButton15.Text = cc(i, j + 5)
        ' The results grid is hidden until the last answer. The end branch in ButtonQ1_Click shows
        ' it again.
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label12.Visible = False
        Label13.Visible = False
        Label14.Visible = False
        Label15.Visible = False
        Label16.Visible = False
        Label17.Visible = False
        Label18.Visible = False
        Label19.Visible = False
        Label20.Visible = False
        Label21.Visible = False
        Label22.Visible = False
        Label23.Visible = False
        Label24.Visible = False
        ButtonREPORT.Visible = False

        ' Correct answers do not depend on the user, so they are placed once at load. Label14
        ' holds question 3's answer and Label12 holds question 4's, matching the crossed order of
        ' the user-answer labels Label13 and Label11.
        Label7.Text = cc(0, 6)
        Label9.Text = cc(1, 6)
        Label14.Text = cc(2, 6)
        Label12.Text = cc(3, 6)
        Label16.Text = cc(4, 6)

        ' The name is read once, when this form loads, so a later edit in Form1 does not show here
        ' until the form loads again.
        Label28.Text = Form1.TextBoxName.Text 'USER'S NAME
        ' Now is a Date, and assigning it to Text converts it with the current culture's format,
        ' which includes the time of day.
        Label29.Text = Now 'CURRENT DATE

        ' The timer starts only after the first question is on screen. Timer1_Tick then advances
        ' ProgressBar2.
        Timer1.Enabled = True
    End Sub

    Public Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        ' Leaves without scoring or opening Form5, then makes Form1 visible again so a quiz can be
        ' picked.
        Me.Close()
        Form1.Visible = True
    End Sub

    'TIMER THAT CHECKS PROGRESSBAR 2 FOR 180 SECONDS
    Public Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' counter starts at 0, so the Else branch runs 180 times and raises ProgressBar2 by 180 in
        ' total, and the 181st tick stops the timer. ProgressBar2's Maximum must be at least 180
        ' (from a starting value of 0), because ProgressBar rejects a Value above Maximum.
        If counter = 180 Then 'REACHES THE END OF TIMER
            ' Stopping the timer only halts the bar. Nothing in this handler hides the questions
            ' or ends the quiz.
            Timer1.Stop()
        Else : counter = counter + 1
            ProgressBar2.Value = ProgressBar2.Value + 1
        End If
    End Sub

    'REPORTS BUTTON; BRINGS UP FORM 5 AND CLOSES
    Private Sub ButtonREPORT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonREPORT.Click
        ' This shows Form5 and then closes the quiz: Form5_Load reads NumberOfCorrectAnswers, which
        ' is lost once the quiz is closed. The lines after it put i, the progress bars and control
        ' visibility back to their start-of-quiz state.
        Form5.Visible = True 'OPENS FORM5
        Me.Close()
        i = 0 'INITIALIZE i SO IF PERSON TAKES QUIZ AGAIN IND='0'
        ProgressBar2.Value = 0 'INITIALIZE PROGRESSBARS
        ProgressBar1.Value = 0
        ' The question controls are shown again and the results grid is hidden, so the layout
        ' matches what the load handler sets up at the start.
        LabelQ1.Visible = True
        ButtonQ1.Visible = True
        RadioButton11.Visible = True
        RadioButton12.Visible = True
        RadioButton13.Visible = True
        RadioButton14.Visible = True
        RadioButton15.Visible = True
        ButtonREPORT.Visible = False
        Label27.Visible = True
        Label25.Visible = True
        ' Both progress bars are left hidden here. The lines above have already set their values
        ' back to 0.
        ProgressBar1.Visible = False
        ProgressBar2.Visible = False

        'MAKE ALL LABELS DISSAPEAR FROM FORM
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        Label8.Visible = False
        Label9.Visible = False
        Label10.Visible = False
        Label11.Visible = False
        Label12.Visible = False
        Label13.Visible = False
        Label14.Visible = False
        Label15.Visible = False
        Label16.Visible = False
        Label17.Visible = False
        Label18.Visible = False
        Label19.Visible = False
        Label20.Visible = False
        Label21.Visible = False
        Label22.Visible = False
        Label23.Visible = False
        Label24.Visible = False

        ' Column 7 still holds this run's picks, because none of the shown methods clear it, so
        ' these labels are refilled with the same answers.
        Label8.Text = cc(0, 7)
        Label10.Text = cc(1, 7)
        Label13.Text = cc(2, 7)
        Label11.Text = cc(3, 7)
        Label15.Text = cc(4, 7)
        'INITIALIZE THE VARIABLE THAT COUNTS THE NUMBER OF CORRECT ANSWERS
        NumberOfCorrectAnswers = 0
    End Sub

End Class
