''' <summary>
''' Dialog form with two handlers: clicking the link label launches a web address through the
''' system's default handler, and the button closes the form.
''' </summary>
Public Class Form2

    Private Sub WebsiteLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WebsiteLink.LinkClicked
        System.Diagnostics.Process.Start("http://soltevio.net")
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
