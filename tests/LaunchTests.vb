Public Class LaunchTests

    Private Shared Sub FillConnection(game As String, Optional irc As String = Nothing)
        Start(GameLine("Game A", game), Nothing, irc)
        Forms.Form1.cbGames.SelectedIndex = 0
        Forms.Form1.txtNick.Text = "me"
        Forms.Form1.txtPass.Text = "secret"
        Forms.Form1.txtIP.Text = "1.2.3.4"
        Forms.Form1.txtPort.Text = "4848"
        Forms.Form1.txtCommands.Text = "+x"
    End Sub

    ' The game gets the full command line, the pre- and post-launch apps run, the IRC
    ' profile's !auth follows, and the last data is saved.
    Public Sub ConnectRunsGameAuthsAndSaves()
        Dim game As String = GameStandIn()
        Dim server As New IrcListener()
        FillConnection(game, IRCLine("me", "pw", "127.0.0.1", CStr(server.Port), "Bot"))
        Forms.Form1.cbIRCProfiles.SelectedIndex = 1
        Settings.preLaunchApp = game & " prelaunch"
        Settings.enablePreLaunchApp = True
        Settings.postLaunchApp = game & " postlaunch"
        Settings.enablePostLaunchApp = True

        Dim said = Drive(Sub() Forms.Form1.btnConnect.PerformClick())
        Equal(0, said.Count, "no error box")
        Dim log As String() = LogOf(game, 3)
        Check(log.Contains("+connect 1.2.3.4:4848 +netplayername me +password secret +x"), "game log: " & String.Join(" / ", log))
        Check(log.Contains("prelaunch") AndAlso log.Contains("postlaunch"), "pre and post: " & String.Join(" / ", log))
        Equal("PRIVMSG Bot :!auth me pw", server.Sent("PRIVMSG"))
        Equal("me|secret|1.2.3.4|4848|+x|0|1", String.Join("|", Settings.lastNick, Settings.lastPass, Settings.lastIP, Settings.lastPort.Trim(), Settings.lastCommands, Settings.lastGameTitle, Settings.lastIRC))
    End Sub

    ' Single player runs the game, with the arguments of its path, and the commands alone,
    ' and drops the profiles.
    Public Sub LaunchSinglePlayerRunsCommands()
        Dim game As String = GameStandIn()
        FillConnection(game & " -mod=x")
        Forms.Form1.btnLaunchSP.PerformClick()
        Equal("-mod=x +x", String.Join(" / ", LogOf(game)))
        Equal(0, Forms.Form1.cbIRCProfiles.SelectedIndex)
        Equal("+x", Settings.lastCommands)
    End Sub

    ' Connect needs a game, nick, address and port; the address drops disallowed characters.
    Public Sub ConnectEnabledOnlyWithNeededFields()
        Start(GameLine("Game A", "/g/a"))
        Check(Not Forms.Form1.btnLaunchSP.Enabled AndAlso Not Forms.Form1.btnConnect.Enabled, "nothing to launch yet")
        Forms.Form1.cbGames.SelectedIndex = 0
        Forms.Form1.txtNick.Text = "me"
        Forms.Form1.txtPort.Text = "4848"
        Check(Forms.Form1.btnLaunchSP.Enabled AndAlso Not Forms.Form1.btnConnect.Enabled, "single player only")
        Forms.Form1.txtIP.Text = "my host:4848, x"
        Equal("myhost4848x", Forms.Form1.txtIP.Text)
        Check(Forms.Form1.btnConnect.Enabled, "Connect with all four")
    End Sub

    ' Debug mode shows the command instead of running it.
    Public Sub DebugModeShowsCommand()
        Dim game As String = GameStandIn()
        FillConnection(game)
        Forms.Form1.miDebugMode.PerformClick()
        Check(Settings.debugMode, "debug mode saved")
        Dim said = Drive(Sub() Forms.Form1.btnConnect.PerformClick())
        Equal(game & " +connect 1.2.3.4:4848 +netplayername me +password secret +x", said(0))
        Equal(0, LogOf(game).Length, "the game did not run")
    End Sub

    ' WWConfig runs wwconfig.exe beside the selected game.
    Public Sub WWConfigRunsBesideGame()
        Dim game As String = GameStandIn()
        Start(GameLine("Game A", game))
        Equal("No game selected!", Drive(Sub() Forms.Form1.miConfigureGameOptions.PerformClick())(0))
        Forms.Form1.cbGames.SelectedIndex = 0
        Equal(0, Drive(Sub() Forms.Form1.miConfigureGameOptions.PerformClick()).Count, "no error box")
        Equal("wwconfig ran", String.Join(" / ", LogOf(game, 1, "wwconfig.log")))
    End Sub

    ' The selected game's folder is opened by the shell; under Mono, which has none, the
    ' program reports the failure in a box.
    Public Sub OpenGameFolder()
        Start(GameLine("Game A", "/g/a"))
        Equal("No game selected!", Drive(Sub() Forms.Form1.miOpenGameFolder.PerformClick())(0))
        Forms.Form1.cbGames.SelectedIndex = 0
        Dim said = Drive(Sub() Forms.Form1.miOpenGameFolder.PerformClick())
        Check(said.Count = 1 AndAlso said(0).Contains("Win32Exception"), "reported: " & String.Join(" / ", said))
    End Sub

End Class
