Public Class Form1

    ''' <summary>
    ''' The checked quiz writes its text, kept in its Tag, to RichTextBox1; FormQ1CC_Load picks the
    ''' questions by that text.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCC.CheckedChanged, RadioButtonmortg.CheckedChanged, RadioButtonret.CheckedChanged, RadioButtonMut.CheckedChanged
        If sender.Checked Then RichTextBox1.Text = sender.Tag
    End Sub

    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        Me.Visible = False
        FormQ1CC.Show()
    End Sub

    Private Sub ButtonDisc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDisc.Click
        FormDisc.Show()
    End Sub

    Private Sub ButtonLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLink.Click
        FormLink.Show()
    End Sub
End Class
