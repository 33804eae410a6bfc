Public Class frmAbout

    ' Title and version are taken from the main window, as it shows them.
    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblName.Text = Form1.lblTitle.Text
        lblVersion.Text = Form1.lblVersion.Text
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
