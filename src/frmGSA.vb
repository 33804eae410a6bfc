Public Class frmGSA

    Private Sub frmGSA_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        readGSA()
    End Sub

    Private Sub lbGSA_DoubleClick(sender As Object, e As EventArgs) Handles lbGSA.DoubleClick
        If lbGSA.SelectedItem Is Nothing Then Exit Sub

        Form1.cbProfile.SelectedIndex = -1
        Form1.cbIRCProfiles.SelectedIndex = 0

        ' Lines are expected as host:port; parts(1) exists only when the line holds a colon.
        Dim parts() As String = lbGSA.SelectedItem.Split(":")
        Form1.txtIP.Text = parts(0)
        Form1.txtPort.Text = parts(1)

        Me.Close()
    End Sub

End Class
