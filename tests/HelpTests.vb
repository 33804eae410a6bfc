''' <summary>
''' Opens About and Report a Bug from the menu and reads their labels inside Drive's one step. Each
''' window is closed with its own Close button. The test then checks the title Drive recorded, the
''' labels and that the form is hidden. Exit is clicked without Drive, because it must dispose Form1
''' without showing anything.
''' </summary>
Public Class HelpTests

    ' About and Report a Bug open and close.
    Public Sub AboutAndReportOpenAndClose()
        Start()
        Dim shown As String = Nothing
        Dim said = Drive(Sub() Forms.Form1.miAbout.PerformClick(),
                         Sub(f)
                             shown = Forms.frmAbout.lblName.Text & " " & Forms.frmAbout.lblVersion.Text
                             Forms.frmAbout.btnClose.PerformClick()
                         End Sub)
        Equal("About", said(0))
        ' frmAbout copies its labels from Form1's title and version.
        Equal("Asterisk Connect Tool v0.47", shown)
        Check(Not Forms.frmAbout.Visible, "About closed")

        said = Drive(Sub() Forms.Form1.miReport.PerformClick(),
                     Sub(f)
                         shown = Forms.frmReport.lblVersion.Text & " " & Forms.frmReport.lblFolder.Text
                         Forms.frmReport.btnClose.PerformClick()
                     End Sub)
        Equal("Report a Bug", said(0))
        Equal("Version: v0.47 " & filesPath, shown)
        Check(Not Forms.frmReport.Visible, "Report closed")
    End Sub

    ' Exit closes the launcher.
    Public Sub ExitCloses()
        Start()
        Dim main As Form1 = Forms.Form1
        main.miExit.PerformClick()
        Check(main.IsDisposed, "closed")
    End Sub

End Class
