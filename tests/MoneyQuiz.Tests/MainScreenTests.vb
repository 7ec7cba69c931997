Imports System.Windows.Forms
Imports Xunit

Public Class MainScreenTests

    <Theory>
    <InlineData("RadioButtonCC", "Question 1: What is the typical grace period")>
    <InlineData("RadioButtonmortg", "Question 1:If you want your payment")>
    <InlineData("RadioButtonret", "Question 1: Roth 401k contributions")>
    <InlineData("RadioButtonMut", "Question 1:Y Share Mutual Funds:")>
    Public Sub StartShowsTheChosenQuizWithTheName(ByVal quiz As String, ByVal question As String)
        ' StartQuiz types the name, checks the radio button found by this control name and presses
        ' Start, so the question text below depends on that button's Tag reaching RichTextBox1
        ' before the quiz form loads.
        Dim form = StartQuiz(quiz, "Ann Lee")

        Assert.True(form.Visible)
        ' Only the start of the first question is compared, so the rest of each question's wording
        ' can change without breaking its case.
        Assert.StartsWith(question, form.LabelQ1.Text)
        Assert.Equal("Ann Lee", form.Label28.Text)
        ' Start hides the main screen instead of closing it, so the same Form1 default instance
        ' stays in use.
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
        ' Closing a form opened with Show disposes it, so the next FormDisc access gets a new
        ' instance.
        Assert.True(disclaimer.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsOneLinkOverTheWholeTextToTheSite()
        Reset()
        Forms.Form1.ButtonLink.PerformClick()
        Dim about = Forms.FormLink

        Assert.True(about.Visible)
        ' Single fails unless there is exactly one link, and the next two checks make it span from
        ' index 0 across the whole label text.
        Dim link = Assert.Single(about.LinkLabelWebsite.Links.Cast(Of LinkLabel.Link)())
        Assert.Equal(0, link.Start)
        Assert.Equal(about.LinkLabelWebsite.Text.Length, link.Length)
        Assert.Equal("http://www.finance-trainer.example", link.LinkData)
    End Sub
End Class
