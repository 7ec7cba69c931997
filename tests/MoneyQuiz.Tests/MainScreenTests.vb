Imports Xunit

Public Class MainScreenTests

    <Theory>
    <InlineData("RadioButtonCC", "Question 1: What is the typical grace period")>
    <InlineData("RadioButtonmortg", "Question 1:If you want your payment")>
    <InlineData("RadioButtonret", "Question 1: Roth 401k contributions")>
    <InlineData("RadioButtonMut", "Question 1:Y Share Mutual Funds:")>
    Public Sub StartShowsTheChosenQuizWithTheName(ByVal quiz As String, ByVal question As String)
        Dim form = StartQuiz(quiz, "Ann Lee")

        Assert.True(form.Visible)
        Assert.StartsWith(question, form.LabelQ1.Text)
        Assert.Equal("Ann Lee", form.Label28.Text)
        Assert.False(Forms.Form1.Visible)
    End Sub
End Class
