''' <summary>
''' Drives Form1's Options menu items with PerformClick and checks both the menu state and the
''' Settings values they write. Every test calls Start first and then works on Forms.Form1, and a
''' test that calls Start again midway picks up the new form. Launches are read back through LogOf
''' on the game path, so counting log lines shows how often the game ran.
''' </summary>
Public Class OptionsTests

    ' Enabling needs a chosen application; choosing shows it; clicking it clears and disables.
    Public Sub PreAndPostLaunchSelectEnableClear()
        Start(GameLine("Game A", "/g/a"))
        ' Drive runs the click and hands back the texts it collected. The first text must be the
        ' refusal, and the enable flag must stay off after it.
        Equal("Please choose an application first.", Drive(Sub() Forms.Form1.miEnablePreLaunchApp.PerformClick())(0))
        Check(Not Settings.enablePreLaunchApp, "not enabled without an application")

        ' PickFile answers the file dialog that the Set item opens, so the chosen path reaches
        ' both Settings.preLaunchApp and the Show item's text.
        Drive(Sub() Forms.Form1.miSetPreLaunchApp.PerformClick(), PickFile("/usr/bin/env"))
        Equal("/usr/bin/env", Settings.preLaunchApp)
        Equal("/usr/bin/env", Forms.Form1.miShowPreLaunchApp.Text)
        Forms.Form1.miEnablePreLaunchApp.PerformClick()
        Check(Settings.enablePreLaunchApp AndAlso Forms.Form1.miEnablePreLaunchApp.Checked, "enabled")
        ' Clicking the Show item, which holds the path, is what clears it. The enable flag and the
        ' checkmark drop with it, so neither is left on with an empty path.
        Forms.Form1.miShowPreLaunchApp.PerformClick()
        Check(Settings.preLaunchApp = "" AndAlso Not Settings.enablePreLaunchApp AndAlso Not Forms.Form1.miEnablePreLaunchApp.Checked, "cleared and disabled")

        ' The post-launch items follow the same path, without the refusal step.
        Drive(Sub() Forms.Form1.miSetPostLaunchApp.PerformClick(), PickFile("/usr/bin/env"))
        Forms.Form1.miEnablePostLaunchApp.PerformClick()
        Check(Settings.postLaunchApp = "/usr/bin/env" AndAlso Settings.enablePostLaunchApp, "post-launch chosen and enabled")
        Forms.Form1.miShowPostLaunchApp.PerformClick()
        Check(Settings.postLaunchApp = "" AndAlso Not Settings.enablePostLaunchApp, "post-launch cleared and disabled")
    End Sub

    ' Enter in a field runs the chosen option; the choice is one of three and is saved.
    Public Sub ReturnKeyRunsChosenOption()
        Dim game As String = GameStandIn()
        Start(GameLine("Game A", game))
        Forms.Form1.cbGames.SelectedIndex = 0
        Forms.Form1.txtCommands.Text = "+enter"
        ' Choosing an option checks it and disables it, so it cannot be clicked off, and the other
        ' options are enabled again.
        Forms.Form1.miLaunchSinglePlayerOption.PerformClick()
        Check(Forms.Form1.miLaunchSinglePlayerOption.Checked AndAlso Not Forms.Form1.miLaunchSinglePlayerOption.Enabled, "chosen and locked")
        Check(Not Forms.Form1.miConnectToServerOption.Checked AndAlso Forms.Form1.miConnectToServerOption.Enabled, "the others released")
        ' RK_LSP_enabled follows the item's Enabled state, so it is False once single player is
        ' the chosen option.
        Check(Settings.RK_LSP AndAlso Not Settings.RK_CTS AndAlso Not Settings.RK_LSP_enabled, "saved")
        ' With single player chosen, Enter runs the game with the commands alone, so the log's
        ' only line is +enter.
        PressEnter(Forms.Form1.txtNick)
        Equal("+enter", String.Join(" / ", LogOf(game)))

        Forms.Form1.miDoNothingOption.PerformClick()
        PressEnter(Forms.Form1.txtNick)
        ' Doing nothing can only be shown by an absence, so the test waits a second before
        ' counting. The single line left is from the earlier launch.
        Threading.Thread.Sleep(1000)
        Equal(1, LogOf(game).Length, "Do Nothing launches nothing")
    End Sub

    ' Close after connecting and after single player; save last data; save current data.
    Public Sub CloseAfterLaunchAndSaveData()
        Dim game As String = GameStandIn()
        ' Two games let the saved title index be 1, which tells a real selection apart from 0.
        Start(GameLine("Game A", game) & GameLine("Game B", game))
        ' After this one click, saveSettings must be off, so the launch below saves no last data.
        Forms.Form1.miSaveLast.PerformClick()
        Check(Not Settings.saveSettings, "save last data off")
        Forms.Form1.cbGames.SelectedIndex = 1
        Forms.Form1.txtCommands.Text = "+one"
        Forms.Form1.btnLaunchSP.PerformClick()
        Equal("", Settings.lastCommands, "nothing saved with save last data off")

        ' Save Current Data writes the fields even with save last data off: the commands and the
        ' selected index 1.
        Forms.Form1.miSave.PerformClick()
        Equal("+one|1", Settings.lastCommands & "|" & Settings.lastGameTitle, "Save Current Data as Default")

        Forms.Form1.miClose2.PerformClick()
        Check(Settings.closeOnConnect2, "close after single player on")
        ' Form1 is held in a local because Forms.Form1 read after the window closes would give a
        ' new default instance, whose IsDisposed says nothing about the closed one.
        Dim main As Form1 = Forms.Form1
        main.btnLaunchSP.PerformClick()
        Check(main.IsDisposed, "the launcher closed after single player")

        ' A fresh Start is needed because the previous window is disposed.
        Start(GameLine("Game A", game))
        Forms.Form1.miClose1.PerformClick()
        Check(Settings.closeOnConnect, "close after connecting on")
        main = Forms.Form1
        main.cbGames.SelectedIndex = 0
        main.txtNick.Text = "me"
        main.txtIP.Text = "1.2.3.4"
        main.txtPort.Text = "4848"
        ' Nick, address and port, with a game selected, are enough for Connect to run; password
        ' and commands stay empty.
        main.btnConnect.PerformClick()
        Check(main.IsDisposed, "the launcher closed after connecting")
        ' A set lastNick shows the last data is written before the window closes.
        Equal("me", Settings.lastNick, "last data saved before closing")
    End Sub

End Class
