''' <summary>
''' A form that, on load, centres itself on its screen and replaces the LinkLabel's first link with
''' one covering the label's whole text and carrying a website address. This requires Links(0) to
''' exist. Clicking the link passes the stored address to Process.Start.
''' </summary>
Public Class FormLink

    Private Sub FormLink_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        With Me
            .SetBounds(CInt(Screen.GetBounds(Me).X + Screen.GetBounds(Me).Width / 2 - _
           (Me.Width / 2)), CInt(Screen.GetBounds(Me).Y + Screen.GetBounds(Me).Height / 2 - _
           (Me.Height / 2)), Me.Width, Me.Height, BoundsSpecified.Location)
        End With

        ' Remove default link.
        LinkLabelWebsite.Links.Remove(LinkLabelWebsite.Links(0))

        ' Create required link.
        LinkLabelWebsite.Links.Add(0, LinkLabelWebsite.Text.Length, "http://www.finance-trainer.example")

    End Sub

    Private Sub LinkLabelWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelWebsite.LinkClicked
        Process.Start(e.Link.LinkData.ToString)
    End Sub
End Class
