''' <summary>
''' Checks what Form1 shows right after Start and again after Restart. Start is given the three data
''' files' contents and a callback that sets saved values, and the tests compare the lists and
''' fields that come back. The second test changes settings through the menus and then restarts, so
''' those settings must be read back from disk.
''' </summary>
Public Class StartTests

    ' The lists come from the three data files and the saved fields are put back.
    Public Sub StartReadsDataFilesAndSavedSettings()
        Start(GameLine("Game A", "/g/a") & GameLine("Game B", "/g/b"),
              ProfileLine("Game B", "Main", "me", "10.1.1.1", "4848"),
              IRCLine("me", "pw", "irc.local", "6667", "Bot"),
              Sub()
                  Settings.lastNick = "Saved"
                  Settings.lastGameTitle = 1
                  Settings.lastIRC = 1
              End Sub)
        Equal("Game A|Game B", Items(Forms.Form1.cbGames))
        ' frmNewProfile's game list is filled with the same games as the main window's.
        Equal("Game A|Game B", Items(Forms.frmNewProfile.cbGames))
        Equal("Game B - Main", Items(Forms.Form1.cbProfile))
        Equal("None|Bot@irc.local:6667 as me", Items(Forms.Form1.cbIRCProfiles))
        Equal("Saved", Forms.Form1.txtNick.Text)
        Equal("Game B", Forms.Form1.cbGames.Text)
        ' lastIRC 1 selects the first real IRC profile, the one after None.
        Equal(1, Forms.Form1.cbIRCProfiles.SelectedIndex)
        Equal("v0.47", Forms.Form1.lblVersion.Text)
        Check(Forms.Form1.btnLaunchSP.Enabled, "a selected game enables Launch Single Player")
    End Sub

    ' Settings changed in the window are saved, and the next start reads them back from disk.
    Public Sub SettingsSurviveRestart()
        Start(GameLine("Game A", "/g/a"))
        Forms.Form1.miClose1.PerformClick()
        Forms.Form1.miLaunchSinglePlayerOption.PerformClick()
        Forms.Form1.cbGames.SelectedIndex = 0
        Forms.Form1.txtCommands.Text = "+saved"
        Forms.Form1.miSave.PerformClick()
        ' Restart must bring back what the menu clicks and Save wrote; nothing is set again by the
        ' test after it.
        Restart()
        Check(Forms.Form1.miClose1.Checked, "close after connecting is still on")
        Check(Forms.Form1.miLaunchSinglePlayerOption.Checked AndAlso Not Forms.Form1.miLaunchSinglePlayerOption.Enabled, "the return-key choice is kept")
        Equal("Game A|+saved", Forms.Form1.cbGames.Text & "|" & Forms.Form1.txtCommands.Text)
        ' The nick was never typed, so the empty saved value must come back empty and not be
        ' filled with anything else.
        Equal("", Forms.Form1.txtNick.Text, "an empty saved nick stays empty")
    End Sub

End Class
