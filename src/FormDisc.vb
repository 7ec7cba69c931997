''' <summary>
''' A form that, on load, centres itself on the screen it is on by moving only its location, and
''' closes when Button1 is clicked; it has no other state.
''' </summary>
Public Class FormDisc

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub FormDisc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me
            .SetBounds(CInt(Screen.GetBounds(Me).X + Screen.GetBounds(Me).Width / 2 - _
           (Me.Width / 2)), CInt(Screen.GetBounds(Me).Y + Screen.GetBounds(Me).Height / 2 - _
           (Me.Height / 2)), Me.Width, Me.Height, BoundsSpecified.Location)
        End With
    End Sub
End Class
