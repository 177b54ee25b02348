''' <summary>
''' Shows the application's version and handles the dialog's clickable items. Each link handler asks
''' the system to open a web address and shows a message box instead of letting a failure escape.
''' The donation handler also closes this dialog and hides Directions.
''' </summary>
Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Display the version on the About form.
        Me.Label_Version.Text = String.Format("Version: {0}", My.Application.Info.Version.ToString)
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' Close the form.
        Me.Close()
    End Sub

    Private Sub LinkLabel_LanreRio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_LanreRio.LinkClicked
        ' Opening a web address depends on the system having a handler for it; any exception is
        ' caught so the dialog stays open.
        Try
            ' Open a link
            System.Diagnostics.Process.Start("http://studio.example/")
        Catch ex As Exception
            ' Display error message
            MessageBox.Show("Unable to open link!")
        End Try
    End Sub

    Private Sub LinkLabel_Icons_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Icons.LinkClicked
        Try
            ' Open a link
            System.Diagnostics.Process.Start("http://www.iconaholic.com/")
        Catch ex As Exception
            ' Display error message
            MessageBox.Show("Unable to open link!")
        End Try
    End Sub

    Private Sub PictureBox_Donate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_Donate.Click
        ' PayPal Donation Link
        Try
            ' Open a link
            System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=donate%40studio%2eexample&no_shipping=2&no_note=1&tax=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8")
        Catch ex As Exception
            ' Display error message
            MessageBox.Show("Unable to open Donation link!")
        End Try
        ' This runs after the Try block, so the dialog closes whether or not the page opened.
        Me.Close()
        Directions.Visible = False
    End Sub

End Class
