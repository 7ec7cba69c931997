Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Drives the program's own forms through their My.Forms default instances, as the program does.
''' </summary>
Friend Module Ui

    Friend ReadOnly Property Forms As MoneyQuiz.My.MyProject.MyForms
        Get
            Return MoneyQuiz.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Closes every window but the main screen and shows that, so each test starts as the program does.
    ''' </summary>
    Friend Sub Reset()
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If open IsNot Forms.Form1 Then open.Close()
        Next
        Forms.Form1.Show()
    End Sub

    ''' <summary>
    ''' Types the name, picks the quiz by its radio button's name and presses start.
    ''' </summary>
    Friend Function StartQuiz(ByVal quiz As String, ByVal name As String) As MoneyQuiz.FormQ1CC
        Reset()
        Forms.Form1.TextBoxName.Text = name
        CType(Forms.Form1.Controls(quiz), RadioButton).Checked = True
        Forms.Form1.ButtonStart.PerformClick()
        Return Forms.FormQ1CC
    End Function

    ''' <summary>
    ''' For each choice, 1 to 5 or 0 for none, checks it on the quiz and presses Next question.
    ''' Returns the texts of the message boxes shown.
    ''' </summary>
    Friend Function Answer(ByVal quiz As MoneyQuiz.FormQ1CC, ByVal ParamArray choices() As Integer) As List(Of String)
        Return Answering(Sub()
                             For Each choice In choices
                                 If choice > 0 Then CType(quiz.Controls("RadioButton1" & choice), RadioButton).Checked = True
                                 quiz.ButtonQ1.PerformClick()
                             Next
                         End Sub)
    End Function

    ''' <summary>
    ''' Runs the action while a timer presses the accept button of each modal dialog it opens, and
    ''' returns the texts of the message boxes among them. A dialog still open after ten seconds
    ''' is closed, so no test hangs.
    ''' </summary>
    Friend Function Answering(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim ticks = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ticks += 1
                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                        Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                        If text IsNot Nothing Then texts.Add(text.GetValue(dialog))
                        If ticks > 100 Then dialog.Close() Else dialog.AcceptButton.PerformClick()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function
End Module
