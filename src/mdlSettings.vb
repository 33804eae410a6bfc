' Moves stored user settings (My.Settings) to and from the controls and menu items of Form1.
' loadSettings copies stored values into check marks, text boxes and combo selections, then
' applies the test-mode, debug-mode and test-menu display rules. saveSettings and saveSettingsSP
' copy values back, and clearSettings resets the stored values and then empties the form through
' clearFields. Also holds helpers: a wait that keeps the message loop running, a combo reset, and
' a check that closes the program and schedules deletion of its executable once the clock passes a
' fixed threshold.
Imports System.IO

Module mdlSettings

    ' Files data directory path
    Public filesPath As String = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D-Asterisk")

    ' Create the "filesPath" directory
    Public Sub createFileDir()
        ' CreateDirectory does nothing if the folder already exists, so repeated calls are
        ' harmless.
        Directory.CreateDirectory(filesPath)
    End Sub

    ''' <summary>
    ''' Buttons are disabled before anything else. Combo indices come straight from stored integers,
    ''' so a stored -1 leaves nothing selected, and an index past the item count makes the
    ''' assignment throw. testModeSettings runs after the fields are filled, so loadThemes can then
    ''' select the saved theme.
    ''' </summary>
    Public Sub loadSettings()

        disableButtons()

        Form1.miEnablePreLaunchApp.Checked = My.Settings.enablePreLaunchApp
        Form1.miShowPreLaunchApp.Text = My.Settings.preLaunchApp

        Form1.miEnablePostLaunchApp.Checked = My.Settings.enablePostLaunchApp
        Form1.miShowPostLaunchApp.Text = My.Settings.postLaunchApp

        Form1.miClose1.Checked = My.Settings.closeOnConnect
        Form1.miClose2.Checked = My.Settings.closeOnConnect2

        Form1.miSaveLast.Checked = My.Settings.saveSettings
        ' The check mark shows the inverse of testMenu, so a checked item means the test menu is
        ' hidden.
        Form1.miHideTestMenu.Checked = Not My.Settings.testMenu
        Form1.miTestMode.Checked = My.Settings.testMode
        Form1.miDebugMode.Checked = My.Settings.debugMode

        Form1.miLaunchSinglePlayerOption.Checked = My.Settings.RK_LSP
        Form1.miConnectToServerOption.Checked = My.Settings.RK_CTS
        Form1.miDoNothingOption.Checked = My.Settings.RK_DN
        Form1.miLaunchSinglePlayerOption.Enabled = My.Settings.RK_LSP_enabled
        Form1.miConnectToServerOption.Enabled = My.Settings.RK_CTS_enabled
        Form1.miDoNothingOption.Enabled = My.Settings.RK_DN_enabled

        Form1.txtNick.Text = My.Settings.lastNick
        Form1.txtPass.Text = My.Settings.lastPass
        Form1.cbGames.SelectedIndex = My.Settings.lastGameTitle
        Form1.txtIP.Text = My.Settings.lastIP
        Form1.txtPort.Text = My.Settings.lastPort
        Form1.txtCommands.Text = My.Settings.lastCommands
        Form1.cbIRCProfiles.SelectedIndex = My.Settings.lastIRC
        Form1.cbProfile.SelectedIndex = My.Settings.lastProfile

        testModeSettings()
        debugModeSettings()
        hideTestMenu()

        Form1.ActiveControl = Form1.txtNick
        Form1.lblVersion.Text = "v0.47"

    End Sub

    Public Sub disableButtons()
        Form1.btnConnect.Enabled = False
        Form1.btnLaunchSP.Enabled = False
    End Sub

    ''' <summary>
    ''' Game and profile get -1 (no selection), while theme and IRC get 0 (first entry). testMode,
    ''' debugMode, testMenu and the RK_ options are left unchanged.
    ''' </summary>
    Public Sub clearSettings()

        My.Settings.enablePreLaunchApp = False
        My.Settings.enablePostLaunchApp = False
        My.Settings.preLaunchApp = System.String.Empty
        My.Settings.postLaunchApp = System.String.Empty
        My.Settings.closeOnConnect = False
        My.Settings.closeOnConnect2 = False
        My.Settings.lastNick = System.String.Empty
        My.Settings.lastPass = System.String.Empty
        My.Settings.lastGameTitle = -1
        My.Settings.lastIP = System.String.Empty
        My.Settings.lastPort = System.String.Empty
        My.Settings.lastCommands = System.String.Empty
        My.Settings.lastProfile = -1
        My.Settings.lastTheme = 0
        My.Settings.lastIRC = 0
        Form1.cbIRCProfiles.SelectedIndex = 0
        ' The theme list is filled only in test mode.
        If Form1.cbTheme.Items.Count > 0 Then Form1.cbTheme.SelectedIndex = 0

        clearFields()

    End Sub

    ''' <summary>
    ''' Clears only the controls and leaves the stored settings alone. The IRC combo goes to its
    ''' first entry rather than to no selection.
    ''' </summary>
    Public Sub clearFields()

        Form1.miShowPreLaunchApp.Text = System.String.Empty
        Form1.miShowPostLaunchApp.Text = System.String.Empty
        Form1.txtNick.Text = System.String.Empty
        Form1.txtPass.Text = System.String.Empty
        Form1.cbGames.SelectedIndex = -1
        Form1.txtIP.Text = System.String.Empty
        Form1.txtPort.Text = System.String.Empty
        Form1.txtCommands.Text = System.String.Empty
        Form1.cbIRCProfiles.SelectedIndex = 0
        Form1.cbProfile.SelectedIndex = -1

    End Sub

    ''' <summary>
    ''' While debugMode is on, nothing is written. The IRC and profile indices are written both in
    ''' saveSettingsSP and below, with the same values.
    ''' </summary>
    Public Sub saveSettings()

        If Not My.Settings.debugMode Then

            saveSettingsSP()

            My.Settings.lastNick = Form1.txtNick.Text
            My.Settings.lastPass = Form1.txtPass.Text
            My.Settings.lastIP = Form1.txtIP.Text
            My.Settings.lastPort = Form1.txtPort.Text

            My.Settings.lastIRC = Form1.cbIRCProfiles.SelectedIndex
            My.Settings.lastProfile = Form1.cbProfile.SelectedIndex

        End If

    End Sub

    ''' <summary>
    ''' Writes only the game index, command text and the IRC and profile indices. Unlike
    ''' saveSettings, it does not check debugMode.
    ''' </summary>
    Public Sub saveSettingsSP()
        My.Settings.lastGameTitle = Form1.cbGames.SelectedIndex
        My.Settings.lastCommands = Form1.txtCommands.Text
        My.Settings.lastIRC = Form1.cbIRCProfiles.SelectedIndex
        My.Settings.lastProfile = Form1.cbProfile.SelectedIndex
    End Sub

    ''' <summary>
    ''' In test mode it also fills the theme list. Otherwise the list stays empty, which is why
    ''' clearSettings checks its count.
    ''' </summary>
    Public Sub testModeSettings()
        If My.Settings.testMode Then
            Form1.NewToolStripMenuItem.Visible = True
            Form1.EditToolStripMenuItem.Visible = True
            Form1.ThemeToolStripMenuItem.Visible = True
            loadThemes()

        Else
            Form1.NewToolStripMenuItem.Visible = False
            Form1.EditToolStripMenuItem.Visible = False
            Form1.ThemeToolStripMenuItem.Visible = False
        End If
    End Sub

    Public Sub debugModeSettings()
        If My.Settings.debugMode Then

        End If
    End Sub

    Public Sub hideTestMenu()
        If My.Settings.testMenu Then
            Form1.miTestMenu.Visible = True
        Else
            Form1.miTestMenu.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loops until the interval in milliseconds has passed, keeping the CPU busy. Because DoEvents
    ''' runs on each pass, other event handlers can run during the wait. For example, wait(500)
    ''' returns after about 500 ms, and zero or a negative value returns at once.
    ''' </summary>
    Public Sub wait(interval As Integer)
        Dim sw = New Stopwatch
        sw.Start()
        Do While sw.ElapsedMilliseconds < interval
            ' Allows UI to remain responsive
            Application.DoEvents()
        Loop
        sw.Stop()
    End Sub

    Public Sub clearCB(sender As ComboBox)
        sender.ResetText()
        sender.Items.Clear()
        sender.SelectedIndex = -1
        ' Restores the drop-down height to 106 pixels.
        sender.DropDownHeight = 106
    End Sub

    Public Sub programExpires()
        ' Compares the seconds elapsed since 1970-01-01 (taken from UTC now) with a fixed
        ' threshold.
        If CInt((DateTime.UtcNow - New DateTime(1970, 1, 1, 0, 0, 0)).TotalSeconds) > 1632114000 Then
            expired()
        End If
    End Sub

    ''' <summary>
    ''' Starts a hidden cmd.exe, where choice with /T 3 /D Y pauses about three seconds before Del
    ''' removes the executable. Application.Exit then closes this program, so the file is no longer
    ''' in use when the delete runs.
    ''' </summary>
    Public Sub expired()
        Dim Info As New ProcessStartInfo()
        Info.Arguments = "/C choice /C Y /N /D Y /T 3 & Del """ & Application.ExecutablePath
        Info.WindowStyle = ProcessWindowStyle.Hidden
        Info.CreateNoWindow = True
        Info.FileName = "cmd.exe"
        Process.Start(Info)
        Application.Exit()
    End Sub

End Module
