Imports Microsoft.Win32

''' <summary>
''' The two runs here share one default dialog instance until it is cleared below, and everything
''' the test reads back comes from the registry and engine.cfg rather than from fields set in
''' memory.
''' </summary>
Public Class ConfigTests

    ' In test mode WWConfig opens the settings dialog. OK writes the resolution to engine.cfg of an
    ' installed game key and the values to HKCU\SOFTWARE\Asterisk, which the next activation reads
    ' back; Cancel closes.
    Public Sub SettingsDialogAppliesAndReadsBack()
        ' Creating the game's key makes the settings dialog treat the game as installed, because
        ' MonoRegistry.GetValue answers Nothing when the key is missing.
        Registry.CurrentUser.CreateSubKey("SOFTWARE\W3D Hub\games\apb-release").Close()
        ' testMode is set through the callback because Start calls Settings.Reset first, which
        ' would otherwise clear it before Form1 opens.
        Start(Nothing, Nothing, Nothing, Sub() Settings.testMode = True)
        ' The first step answers the opening warning and the second drives the dialog; the message
        ' boxes from Apply and OK have no step left, so Drive closes them, and said holds the
        ' warning, the dialog title, then those two messages.
        Dim said = Drive(Sub() Forms.Form1.miConfigureGameOptions.PerformClick(),
                         Sub(f) f.DialogResult = DialogResult.OK,
                         Sub(f)
                             Forms.frmConfig.RenderDeviceWindowed.Checked = True
                             Forms.frmConfig.RenderDeviceForceVSync.Checked = True
                             Forms.frmConfig.btnApply.PerformClick()
                             ' The assertions below expect slider position 1 to give a width of
                             ' 1024 and a height of 768.
                             Forms.frmConfig.RenderDeviceHeightWidth.Value = 1
                             Forms.frmConfig.btnOK.PerformClick()
                         End Sub)
        Check(said(0).StartsWith("This feature is far from complete."), said(0))
        ' Apply before the resolution slider moved, then OK after it did.
        Equal("File Created and Settings Applied to Red Alert: A Path Beyond / Settings Applied to Red Alert: A Path Beyond", String.Join(" / ", said.Skip(2)))
        Check(Not Forms.frmConfig.Visible, "OK closed the dialog")
        Dim engine As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "W3D Hub/games/apb-release/engine.cfg")
        ' Lines joins the file with "|"; with Windowed and ForceVSync checked, the file is
        ' expected to read FullscreenMode = 2 and DisableVSync = FALSE.
        Equal("Render :|{|  Width = 1024;|  Height = 768;|  FullscreenMode = 2;|  DisableVSync  = FALSE;|};", Lines(engine))
        ' Width comes back as the string "1024", while the windowed flag below is the integer 1;
        ' Equal uses Object.Equals, so the types must match.
        Equal("1024", Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "RenderDeviceWidth", Nothing))
        Equal(1, Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Asterisk", "RenderDeviceWindowed", Nothing))

        ' Deleting engine.cfg lets the last check show that Cancel wrote nothing.
        File.Delete(engine)
        ' Clearing the default instance makes the next open build a new dialog, which must load
        ' its values from the registry.
        Forms.frmConfig = Nothing
        Dim shown As String = Nothing
        Drive(Sub() Forms.Form1.miConfigureGameOptions.PerformClick(),
              Sub(f) f.DialogResult = DialogResult.OK,
              Sub(f)
                  ' The label and the checkbox show only what the new dialog read back.
                  shown = Forms.frmConfig.Label1.Text & "|" & Forms.frmConfig.RenderDeviceWindowed.Checked
                  Forms.frmConfig.btnCancel.PerformClick()
              End Sub)
        Equal("1024 X 768|True", shown)
        Check(Not Forms.frmConfig.Visible AndAlso Not File.Exists(engine), "Cancel closed without applying")
    End Sub

End Class
