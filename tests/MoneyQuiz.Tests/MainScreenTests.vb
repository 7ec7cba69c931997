Imports System.Windows.Forms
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

    <Fact>
    Public Sub DisclaimerShowsItsTextAndOkClosesIt()
        Reset()
        Forms.Form1.ButtonDisc.PerformClick()
        Dim disclaimer = Forms.FormDisc

        Assert.True(disclaimer.Visible)
        Assert.Contains("no financial advice", disclaimer.TextBox1.Text)
        disclaimer.Button1.PerformClick()
        Assert.True(disclaimer.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsOneLinkOverTheWholeTextToTheSite()
        Reset()
        Forms.Form1.ButtonLink.PerformClick()
        Dim about = Forms.FormLink

        Assert.True(about.Visible)
        Dim link = Assert.Single(about.liblink.Links.Cast(Of LinkLabel.Link)())
        Assert.Equal(0, link.Start)
        Assert.Equal(about.liblink.Text.Length, link.Length)
        Assert.Equal("http://www.finance-trainer.example", link.LinkData)
    End Sub

    ''' <summary>
    ''' Places the window on the second screen, right of the first, then opens it the program's way.
    ''' </summary>
    <Theory>
    <InlineData("FormDisc")>
    <InlineData("FormLink")>
    <InlineData("FormQ1CC")>
    <InlineData("Form5")>
    Public Sub EachWindowOpensCentredOnItsOwnScreen(ByVal name As String)
        Reset()
        Dim second = Screen.AllScreens(1).Bounds
        Dim window As Form = CallByName(Forms, name, CallType.Get)
        window.StartPosition = FormStartPosition.Manual
        window.Location = second.Location

        Select Case name
            Case "FormDisc" : Forms.Form1.ButtonDisc.PerformClick()
            Case "FormLink" : Forms.Form1.ButtonLink.PerformClick()
            Case Else
                Dim quiz = StartQuiz("RadioButtonCC", "Ann")
                If name = "Form5" Then
                    Answer(quiz, 1, 1, 1, 1, 1)
                    quiz.ButtonREPORT.PerformClick()
                End If
        End Select

        Assert.True(window.Visible)
        Assert.InRange(window.Left + window.Width / 2 - (second.Left + second.Width / 2), -1, 1)
        Assert.InRange(window.Top + window.Height / 2 - (second.Top + second.Height / 2), -1, 1)
    End Sub
End Class
