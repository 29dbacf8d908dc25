''' <summary>
''' Status dialog that on load shows "AKTIV" in lime with a marquee progress bar; Button1 closes
''' only this dialog, while exit_app first closes the Menü form's default instance and then this
''' one.
''' </summary>
Public Class Infofeld
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("http://media.giphy.com/media/QC8VQsvSVN5IY/giphy.gif")
    End Sub

    Private Sub Infofeld_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Label2.Text = "AKTIV"
        Label2.ForeColor = Color.Lime
        ProgressBar1.Style = ProgressBarStyle.Marquee
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub exit_app_Click(sender As Object, e As EventArgs) Handles exit_app.Click
        Menü.Close()
        Close()
    End Sub
End Class
