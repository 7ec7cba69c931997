' Shows the result of a five-question test and can print a picture of itself. On load, the form
' centres itself on its screen and takes a test title from whichever radio button on Form1 is
' checked. It then writes the name, time, title, correct count and percentage into TextBox1, with
' the count read from FormQ1CC.NumberOfCorrectAnswers. Printing first copies the form's pixels
' into bmpScreenshot, and the PrintPage handler draws that bitmap, so GrabScreen must run before
' Print. Closing through Button1 shows Form1 again.
Imports System.Drawing
Imports System.Runtime.InteropServices


Public Class Form5


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
    Public Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            ' Only the location changes, centred on the form's own screen: a 1920-pixel screen and
            ' a 588-pixel form give x = left + 960 - 294 = left + 666, left being the screen's own.
            .SetBounds(CInt(Screen.GetBounds(Me).X + Screen.GetBounds(Me).Width / 2 - _
           (Me.Width / 2)), CInt(Screen.GetBounds(Me).Y + Screen.GetBounds(Me).Height / 2 - _
           (Me.Height / 2)), Me.Width, Me.Height, BoundsSpecified.Location)
        End With
        Dim percentage As Integer
        Dim testname As String

        ' The buttons are checked in this order and the first checked one sets the title; if none
        ' is checked the title is "???".
        If Form1.RadioButtonCC.Checked = True Then
            testname = "Credit Cards Test"
        Else
            If Form1.RadioButtonmortg.Checked = True Then
                testname = "Mortgage Test"
            Else
                If Form1.RadioButtonret.Checked = True Then
                    testname = "Retirement Test"
                Else
                    If Form1.RadioButtonMut.Checked = True Then
                        testname = "Mutual Funds Test"
                    Else
                        testname = "???"
                    End If

                End If
            End If
        End If


        ' The / operator divides in floating point, so 3 correct answers give 0.6 * 100 = 60,
        ' which is then converted to Integer; the divisor 5 matches the question count written
        ' into the summary.
        percentage = FormQ1CC.NumberOfCorrectAnswers / 5 * 100


        Me.TextBox1.Text = "User's name:     " & Form1.TextBoxName.Text & vbNewLine & Now() & vbNewLine & vbNewLine & "Test:      " & testname & vbNewLine & vbNewLine & "Number of questions:    5" & vbNewLine & "Number of correct answers:    " & FormQ1CC.NumberOfCorrectAnswers & vbNewLine & "Percentage of correct answers:   " & percentage & "%"

        Me.TextBox1.Refresh()

    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        PrintForm()
    End Sub

    Public Sub PrintForm()
        'Have the form get printed
        GrabScreen()

        'Tell the PrintDialog control about the print document
        MyPrintDialog.Document = MyPrintDocument

        'Show the dialog and print if appropriate
        If MyPrintDialog.ShowDialog() = DialogResult.OK Then
            MyPrintDocument.Print()
        End If
    End Sub

    ''' <summary>
    ''' Holds the latest capture made by GrabScreen; it stays Nothing until the first print request,
    ''' and PrintPage reads it.
    ''' </summary>
    Private bmpScreenshot As Bitmap

    <DllImport("gdi32.dll", SetLastError:=True)> Private Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function

    'Copy the entire form
    Private Sub GrabScreen()
        Dim ptHdcSrc As IntPtr
        Dim ptHdcDest As IntPtr
        Dim gfxScreenshot As Graphics, gfxBmp As Graphics

        gfxScreenshot = Me.CreateGraphics
        ' The capture of an earlier click, printed or cancelled, is no longer needed.
        If bmpScreenshot IsNot Nothing Then bmpScreenshot.Dispose()
        ' The bitmap takes the form's outer size, but BitBlt below copies only the client
        ' rectangle, so the area beyond it keeps the bitmap's initial pixels.
        bmpScreenshot = New Bitmap(Me.Size.Width, Me.Size.Height, gfxScreenshot)
        gfxBmp = Graphics.FromImage(bmpScreenshot)

        ' Each device context is released before its Graphics object is disposed, since a Graphics
        ' holding an HDC cannot be used or cleaned up normally.
        ptHdcSrc = gfxScreenshot.GetHdc
        ptHdcDest = gfxBmp.GetHdc

        ' A plain pixel copy of the client area.
        BitBlt(ptHdcDest, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, ptHdcSrc, 0, 0, CopyPixelOperation.SourceCopy)

        gfxScreenshot.ReleaseHdc(ptHdcSrc)
        gfxBmp.ReleaseHdc(ptHdcDest)
        gfxBmp.Dispose()
        gfxScreenshot.Dispose()
    End Sub

    Private Sub MyPrintDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles MyPrintDocument.PrintPage
        'Draw the screenshot and print it
        With e.Graphics
            ' Draws the capture at the page's top-left corner, and HasMorePages = False keeps the
            ' job to one page.
            .DrawImage(bmpScreenshot, 0, 0)
            e.HasMorePages = False
        End With
    End Sub




    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form1 is made visible before this form closes, so the user is returned to it.
        Form1.Visible = True
        Me.Close()
    End Sub
End Class
