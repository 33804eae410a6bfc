''' <summary>
''' Starts the gsmaster.py script over a temporary file that lists two endpoints, with port 0, and
''' takes the port from the last colon-separated part of the script's first output line.
''' gsaMasterServer and gsaMasterPort are set after Start, because Start resets the settings.
''' Drive's one step captures the list window's entries, selects the second and double-clicks it,
''' which is expected to fill Form1's IP and port fields. The script's next output line must show
''' the list request. The process is killed in Finally even when an assertion throws.
''' </summary>
Public Class GSATests

    ' The master stand-in's two servers are listed in order; a double-click fills the fields.
    Public Sub ListServersAndPickOne()
        Dim list As String = Path.Combine(Path.GetTempPath(), "gsa-" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllLines(list, {"10.0.0.1:4848", "192.168.5.9:27015"})
        Dim master As Process = Process.Start(New ProcessStartInfo("python3", """" & Path.Combine(StubsPath, "gsmaster.py") & """ """ & list & """ --port 0") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            Dim port As Integer = CInt(master.StandardOutput.ReadLine().Split(":"c).Last())
            Start(GameLine("Game A", "/g/a"))
            Settings("gsaMasterServer") = "127.0.0.1"
            Settings("gsaMasterPort") = port

            Dim listed As String = Nothing
            Dim said = Drive(Sub() Forms.Form1.btnGSA.PerformClick(),
                             Sub(f)
                                 listed = String.Join("|", Forms.frmGSA.lbGSA.Items.Cast(Of Object)())
                                 Forms.frmGSA.lbGSA.SelectedIndex = 1
                                 DoubleClick(Forms.frmGSA.lbGSA)
                             End Sub)
            Equal(1, said.Count, "only the list window: " & String.Join(" / ", said))
            Equal("10.0.0.1:4848|192.168.5.9:27015", listed)
            Equal("192.168.5.9", Forms.Form1.txtIP.Text)
            Equal("27015", Forms.Form1.txtPort.Text.Trim())
            Check(master.StandardOutput.ReadLine().Contains("\list\cmp\gamename\ccrenegade\final\"), "the stand-in was asked for the list")
        Finally
            master.Kill()
        End Try
    End Sub

End Class
