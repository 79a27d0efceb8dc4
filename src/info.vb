''' <summary>
''' An about dialog: on load it shows the running application's version, two buttons open web pages
''' in the default browser, and the done button closes the form.
''' </summary>
Public Class info
    Private Sub SFLinkLabel_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
    End Sub

    Private Sub DoneButton_Click(sender As System.Object, e As System.EventArgs) Handles DoneButton.Click
        Me.Close()
    End Sub

    Private Sub SFButton_Click(sender As System.Object, e As System.EventArgs) Handles SFButton.Click
        ' Process.Start with a URL opens it in the user's default browser.
        System.Diagnostics.Process.Start("http://www.sourceforge.net/users/sampledev")
    End Sub

    Private Sub info_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        VersionLabel.Text = "Version " & My.Application.Info.Version.ToString

    End Sub

    Private Sub LicenseButton_Click(sender As System.Object, e As System.EventArgs) Handles LicenseButton.Click
        ' Opens the license text in the default browser, like the other link button.
        System.Diagnostics.Process.Start("http://www.gnu.org/licenses/gpl.txt")
    End Sub
End Class
