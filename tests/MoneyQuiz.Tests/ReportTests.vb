Imports System.IO
Imports Xunit

Public Class ReportTests

    ''' <summary>
    ''' Takes the credit cards quiz with questions 1, 2, 3 and 5 right and 4 wrong, then opens the report.
    ''' </summary>
    Private Function ReportOfFourRight() As MoneyQuiz.Form5
        Dim quiz = StartQuiz("RadioButtonCC", "Ann Lee")
        Answer(quiz, 1, 3, 2, 1, 5)
        quiz.ButtonREPORT.PerformClick()
        ' Form5 is the report window that the report button opens.
        Return Forms.Form5
    End Function

    <Fact>
    Public Sub ReportShowsTheNameTestCountAndPercentage()
        Dim report = ReportOfFourRight()

        Assert.True(report.Visible)
        Assert.Contains("User's name:     Ann Lee", report.TextBox1.Text)
        Assert.Contains("Test:      Credit Cards Test", report.TextBox1.Text)
        Assert.Contains("Number of correct answers:    4", report.TextBox1.Text)
        ' Four right out of five gives 4 / 5 × 100 = 80.
        Assert.Contains("Percentage of correct answers:   80%", report.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub BackFromTheReportShowsTheMainScreen()
        Dim report = ReportOfFourRight()

        report.Button1.PerformClick()

        Assert.True(Forms.Form1.Visible)
        Assert.True(report.IsDisposed)
    End Sub

    <Fact>
    Public Sub PrintWritesTheReportToThePrinter()
        ' The test counts the PDF files in HOME/PDF before printing and passes only if a new file
        ' appears there.
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Directory.CreateDirectory(folder)
        Dim before = Directory.GetFiles(folder, "*.pdf").Length
        Dim report = ReportOfFourRight()

        ' Answering presses the accept button of each modal dialog that printing opens, so the
        ' test does not wait on the user.
        Answering(Sub() report.ButtonPrint.PerformClick())

        Dim waited = Stopwatch.StartNew()
        ' The file can appear after the click returns, so the folder is checked every half second
        ' for up to 60 seconds.
        Do While Directory.GetFiles(folder, "*.pdf").Length = before AndAlso waited.Elapsed.TotalSeconds < 60
            Threading.Thread.Sleep(500)
        Loop
        Assert.True(Directory.GetFiles(folder, "*.pdf").Length > before, "no new PDF in " & folder)
    End Sub
End Class
