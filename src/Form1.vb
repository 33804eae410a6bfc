' Launcher window: it fills the game, server profile and IRC profile lists, restores saved
' settings, then builds a command line from the form fields and the selected game's path and
' passes it to launchGame. Programs chosen by the user can run before and after each launch. Menu
' handlers flip check marks and copy them into My.Settings flags. Purge handlers delete the
' backing files and clear the shared games and profiles arrays along with the combo boxes here and
' on frmNewProfile. Field handlers enable each launch button only when it has enough data, and
' drop the server profile selection once a field is edited by hand.
Imports System.IO

Public Class Form1

    ' Functions called on Form Load, are treated the same as Subs from other modules.
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' cbProfile_SelectedIndexChanged picks the game and IRC profile by item text, so those
        ' combo boxes need their items before a server profile is selected.
        loadGames()
        loadProfiles()
        loadIRCprofiles()
        loadSettings()
    End Sub

    ''' <summary>
    ''' One handler serves both buttons, and the sender decides between connecting and single
    ''' player. Any exception is shown in full in a message box instead of closing the program.
    ''' </summary>
    Private Sub executeGame(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click, btnLaunchSP.Click
        Try

            If sender Is btnConnect Then

                ' Pre-launch procedures.
                If My.Settings.enablePreLaunchApp = True Then
                    ' Shell starts the program without waiting for it by default, so the game
                    ' launches right after it rather than after it exits.
                    Shell(My.Settings.preLaunchApp, AppWinStyle.NormalNoFocus)
                End If

                Dim params As String = games(cbGames.SelectedIndex).path & " +connect " & txtIP.Text & ":" & txtPort.Text & " +netplayername " & txtNick.Text & " +password " & txtPass.Text & " " & txtCommands.Text
                launchGame(params)

                ' Post-launch procedures.
                If My.Settings.enablePostLaunchApp = True Then
                    Shell(My.Settings.postLaunchApp, AppWinStyle.NormalNoFocus)
                End If

                ' Save current data as default if enabled.
                If My.Settings.saveSettings = True Then
                    ' Saving comes before the close check, so the fields are stored even when the
                    ' program exits straight after.
                    saveSettings()
                End If

                ' Close Asterisk if enabled.
                If My.Settings.closeOnConnect = True Then
                    ' Application.Exit closes the forms once this handler returns; the game has
                    ' already been started.
                    Application.Exit()
                End If

            ElseIf sender Is btnLaunchSP Then

                ' Pre-launch procedures.
                If My.Settings.enablePreLaunchApp = True Then
                    Shell(My.Settings.preLaunchApp, AppWinStyle.NormalNoFocus)
                End If

                ' Single player sends only the game path plus extra commands; nick, IP, port and
                ' password are not used.
                Dim params As String = games(cbGames.SelectedIndex).path & " " & txtCommands.Text

                ' Set IRC profile to None.
                cbIRCProfiles.SelectedIndex = 0
                ' Set Server profile to None.
                cbProfile.SelectedIndex = -1
                ' The IRC combo goes to index 0, its None entry, and the server profile is cleared
                ' before launching and saving. cbProfile_SelectedIndexChanged leaves the fields
                ' alone on -1, so the text boxes keep their values.
                launchGame(params)

                ' Post-launch procedures.
                If My.Settings.enablePostLaunchApp = True Then
                    Shell(My.Settings.postLaunchApp, AppWinStyle.NormalNoFocus)
                End If

                If My.Settings.saveSettings = True Then
                    saveSettingsSP()
                End If

                ' Single player has its own close flag (miClose2), separate from the connect one.
                If My.Settings.closeOnConnect2 = True Then
                    Application.Exit()
                End If
            End If

        Catch ex As Exception

            MsgBox(ex.ToString)

        End Try

    End Sub

    Private Sub btnGSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGSA.Click
        frmGSA.ShowDialog(Me)
    End Sub

    Private Sub pbSaveAsNewServerProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSaveAsNewServerProfile.Click
        ' frmNewProfile is prepared before it opens modally, with this form as its owner.
        frmNewProfile.dataImport()
        frmNewProfile.ShowDialog(Me)
    End Sub

    Private Sub pbDeleteServerProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDeleteServerProfile.Click

        ' An index of -1 means nothing is selected. Deletion goes ahead only on Yes; No or closing
        ' the box does nothing.
        If cbProfile.SelectedIndex = -1 Then
            MsgBox("You must select a profile first!")
            Exit Sub
        End If

        Select Case MsgBox("You are about to remove a server profile. All associated information will be lost." & vbNewLine & vbNewLine & "Do you want to continue?", MsgBoxStyle.YesNo, "Delete Server Profile")
            Case MsgBoxResult.Yes
                mdlProfiles.deleteProfile()
            Case Else
                ' Do nothing.
        End Select

    End Sub

    Private Sub pbAddGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAddGame.Click
        frmAddGame.createNew()
        frmAddGame.ShowDialog(Me)
    End Sub

    Private Sub pbDeleteGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDeleteGame.Click
        If cbGames.SelectedIndex = -1 Then
            MsgBox("You must select a game first!")
            Exit Sub
        Else
            mdlGames.deleteCheck()
        End If

    End Sub

    Private Sub pbAddIRCProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAddIRCProfile.Click
        frmNewIRCProfile.createNew()
        frmNewIRCProfile.ShowDialog(Me)
    End Sub

    Private Sub pbDeleteIRCProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbDeleteIRCProfile.Click

        ' Index 0 is the None entry, so anything below 1 means there is no real IRC profile to
        ' delete.
        If cbIRCProfiles.SelectedIndex < 1 Then

            MsgBox("You must select a profile first!")
            Exit Sub

        Else

            mdlAuth.deleteCheck()

        End If

    End Sub

    Private Sub pbEditServerProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEditServerProfile.Click

        If cbProfile.SelectedIndex = -1 Then

            MsgBox("You must select a profile first!")
            Exit Sub

        End If

        frmNewProfile.edit()
        frmNewProfile.ShowDialog(Me)

    End Sub

    Private Sub pbEditGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEditGame.Click

        ' Can't edit a game when there aren't any and no game defined.

        If cbGames.SelectedIndex = -1 Then
            MsgBox("You must select a game first!")
            Exit Sub
        End If

        ' Preserve the current profile index before initializing the edit form. Switching games changes the profile menu's index value at times, and I want to preserve it.

        Dim profileIndex As Integer = cbProfile.SelectedIndex

        frmAddGame.edit()
        frmAddGame.ShowDialog(Me)
        cbProfile.SelectedIndex = profileIndex

    End Sub

    Private Sub pbEditIRCProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbEditIRCProfile.Click

        If cbIRCProfiles.SelectedIndex < 1 Then

            MsgBox("You must select a profile first!")
            Exit Sub

        End If

        frmNewIRCProfile.edit()
        frmNewIRCProfile.ShowDialog(Me)

    End Sub

    ' Toolbar Stuff.

#Region "Toolbar"

    Private Sub miEnablePreLaunchApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miEnablePreLaunchApp.Click

        ' A stored path shorter than three characters counts as unset, so the toggle refuses until
        ' a program has been chosen through the Set item.
        If My.Settings.preLaunchApp.Length > 2 Then

            miEnablePreLaunchApp.Checked = Not (miEnablePreLaunchApp.Checked)
            My.Settings.enablePreLaunchApp = miEnablePreLaunchApp.Checked

        Else
            MsgBox("Please choose an application first.")
        End If

    End Sub

    Private Sub miSetPreLaunchApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSetPreLaunchApp.Click

        Dim OFD As New OpenFileDialog
        ' Turning off AutoUpgradeEnabled shows the older style of file dialog.
        OFD.AutoUpgradeEnabled = False
        If DialogResult.OK = OFD.ShowDialog Then
            My.Settings.preLaunchApp = OFD.FileName
            miShowPreLaunchApp.Text = My.Settings.preLaunchApp
        End If

    End Sub

    Private Sub miShowPreLaunchApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miShowPreLaunchApp.Click

        ' Clicking the item that shows the path clears the path and also switches the step off, so
        ' the enable flag is not left on with nothing to run.
        If My.Settings.preLaunchApp.Length > 1 Then
            My.Settings.preLaunchApp = ""
            miShowPreLaunchApp.Text = My.Settings.preLaunchApp
            miEnablePreLaunchApp.Checked = False
            My.Settings.enablePreLaunchApp = False
        End If

    End Sub

    Private Sub miEnablePostLaunchApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miEnablePostLaunchApp.Click

        If My.Settings.postLaunchApp.Length > 2 Then

            miEnablePostLaunchApp.Checked = Not (miEnablePostLaunchApp.Checked)
            My.Settings.enablePostLaunchApp = miEnablePostLaunchApp.Checked

        Else
            MsgBox("Please choose an application first.")
        End If

    End Sub

    Private Sub miSetPostLaunchApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSetPostLaunchApp.Click

        Dim OFD As New OpenFileDialog
        OFD.AutoUpgradeEnabled = False
        If DialogResult.OK = OFD.ShowDialog Then
            My.Settings.postLaunchApp = OFD.FileName
            miShowPostLaunchApp.Text = My.Settings.postLaunchApp
        End If

    End Sub

    Private Sub miShowPostLaunchApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miShowPostLaunchApp.Click

        If My.Settings.postLaunchApp.Length > 1 Then
            My.Settings.postLaunchApp = ""
            miShowPostLaunchApp.Text = My.Settings.postLaunchApp
            miEnablePostLaunchApp.Checked = False
            My.Settings.enablePostLaunchApp = False
        End If

    End Sub

    Private Sub miClose1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClose1.Click

        ' The menu check mark holds the state, and the setting copies it after each toggle.
        miClose1.Checked = Not (miClose1.Checked)
        My.Settings.closeOnConnect = miClose1.Checked

    End Sub

    Private Sub miClose2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClose2.Click

        miClose2.Checked = Not (miClose2.Checked)
        My.Settings.closeOnConnect2 = miClose2.Checked

    End Sub

    Private Sub miSaveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSaveLast.Click

        miSaveLast.Checked = Not (miSaveLast.Checked)
        My.Settings.saveSettings = miSaveLast.Checked

    End Sub

    Private Sub miSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSave.Click

        ' With no server profile selected, the fields are saved as single-player defaults;
        ' otherwise saveSettings stores them for connecting.
        If cbProfile.SelectedIndex = -1 Then

            saveSettingsSP()

        Else

            saveSettings()

        End If


    End Sub

    Private Sub miConfigureGameOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miConfigureGameOptions.Click

        ' In test mode the built-in frmConfig dialog opens in place of the external tool.
        If My.Settings.testMode = True Then

            MsgBox("This feature is far from complete. I don't recommend trying to do anything here. It will probably break your games, Asterisk, or both!")
            frmConfig.ShowDialog(Me)
            Exit Sub

        End If

        If cbGames.SelectedIndex > -1 Then

            Try
                ' Example: a game path of C:\g\game.exe gives the directory C:\g, and the tool is
                ' looked for there. If the file is missing, Process.Start throws and two message
                ' boxes follow.
                System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(games(cbGames.SelectedIndex).path) & "\wwconfig.exe")
            Catch ex As Exception
                MsgBox("Maybe could not locate wwconfig.exe in the selected Game's directory (?)")
                MsgBox(ex.ToString)
            End Try

        Else
            MsgBox("No game selected!")
        End If

    End Sub

    Private Sub miconfigureIRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmNewIRCProfile.ShowDialog(Me)

    End Sub

    Private Sub miOpenGameFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOpenGameFolder.Click

        If cbGames.SelectedIndex > -1 Then

            Try
                ' Passing a folder to Process.Start opens it in the shell's file browser.
                System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(games(cbGames.SelectedIndex).path))
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

        Else
            MsgBox("No game selected!")
        End If

    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Application.Exit()
    End Sub

    Private Sub miAuth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAuth.Click

        ' auth needs a real IRC profile, and index 0 is None.
        If cbIRCProfiles.SelectedIndex > 0 Then
            auth()
        Else
            MsgBox("You must select a profile!")
        End If

    End Sub

    Private Sub cbTheme_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTheme.SelectedIndexChanged

        changeTheme()

    End Sub

    Private Sub miAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAbout.Click

        frmAbout.ShowDialog(Me)

    End Sub

    Private Sub miReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miReport.Click

        frmReport.ShowDialog(Me)

    End Sub

    Private Sub miClearProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClearProfile.Click

        ' Both the saved last profile and the visible selection are reset.
        ' cbProfile_SelectedIndexChanged exits on -1, so the fields stay filled.
        My.Settings.lastProfile = -1
        cbProfile.SelectedIndex = -1

    End Sub

    Private Sub miClearDefaultFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miClearDefaultFields.Click

        clearSettings()
        disableButtons()

    End Sub

    Private Sub miPurgeGamesList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPurgeGamesList.Click

        ' File.Delete does not throw when the file is already gone. ReDim to -1 leaves games as an
        ' empty array, matching the cleared combo boxes.
        IO.File.Delete(gamesFile)
        ReDim games(-1)

        clearCB(cbGames)
        clearCB(frmNewProfile.cbGames)

    End Sub

    Private Sub miPurgeIRCProfiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPurgeIRCProfiles.Click

        IO.File.Delete(IRCFile)
        clearCB(cbIRCProfiles)
        clearCB(frmNewProfile.cbIRCProfiles)
        ' The None entry is recreated before index 0 is selected; without it the list would be
        ' empty and setting SelectedIndex to 0 would throw.
        createNoneProfile()

        cbIRCProfiles.SelectedIndex = 0
        frmNewProfile.cbIRCProfiles.SelectedIndex = 0

    End Sub

    Private Sub miPurgeProfiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPurgeProfiles.Click

        IO.File.Delete(profilesFile)
        ReDim profiles(-1)
        clearCB(cbProfile)

    End Sub

    Private Sub miCompleteReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCompleteReset.Click

        ' PerformClick runs each handler in turn: first the selection and fields are cleared, then
        ' the games, IRC and server profile lists are purged.
        miClearProfile.PerformClick()
        miClearDefaultFields.PerformClick()
        miPurgeGamesList.PerformClick()
        miPurgeIRCProfiles.PerformClick()
        miPurgeProfiles.PerformClick()

    End Sub

#End Region

    ' Form text field evaluation and additional event binding code.

#Region "FieldChecking"

    ' This procedure enables or disables the connect options when needed.
    Private Sub fieldTextChanged() Handles txtNick.TextChanged, txtPass.TextChanged, txtIP.TextChanged, txtPort.TextChanged, txtCommands.TextChanged, cbIRCProfiles.SelectedIndexChanged, cbGames.SelectedIndexChanged

        ' Single player needs only a game. Connecting also needs nick, IP and port, while password
        ' and extra commands stay optional.
        If cbGames.SelectedIndex > -1 Then
            btnLaunchSP.Enabled = True
        Else
            btnLaunchSP.Enabled = False
        End If

        If cbGames.SelectedIndex < 0 Or String.IsNullOrEmpty(txtNick.Text) Or String.IsNullOrEmpty(txtIP.Text) Or String.IsNullOrEmpty(txtPort.Text) Then
            btnConnect.Enabled = False
        Else
            btnConnect.Enabled = True
        End If

        ' If any field or list has focus while cbProfile does not, the user changed it by hand, so
        ' the fields no longer match the saved profile and the profile selection is dropped. When
        ' a profile is picked, cbProfile has focus, so the fields it fills in do not clear it.
        If cbProfile.Focused = False Then
            If Not (txtNick.Focused = False And txtPass.Focused = False And cbGames.Focused = False And txtIP.Focused = False And txtPort.Focused = False And txtCommands.Focused = False And cbIRCProfiles.Focused = False) Then
                cbProfile.SelectedIndex = -1
            End If
        End If

    End Sub

    ' This procedure makes text fields act as expected by filtering out certain symbols. In this case, it's for preventing commas, spaces, and other disallowed characters in the IP connect field.
    ' The port connect field is configured as a mask, and uses code in the designer instead of here.
    Private Sub txtIP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIP.TextChanged

        Dim allowedCharacters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz1234567890.-"
        Dim inputText As String = txtIP.Text
        Dim testCharacter As String
        Dim i As Integer = 0

        For i = 0 To txtIP.Text.Length - 1
            testCharacter = txtIP.Text.Substring(i, 1)
            If allowedCharacters.Contains(testCharacter) = False Then
                inputText = inputText.Replace(testCharacter, String.Empty)
            End If
        Next

        ' Assigning the filtered text raises TextChanged again; that pass finds nothing left to
        ' strip, so the text stays the same.
        txtIP.Text = inputText
        ' Writing Text moves the caret, so it is put back at the end for continued typing.
        txtIP.Select(txtIP.Text.Length, 0)
    End Sub

    Private Sub cbProfile_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbProfile.SelectedIndexChanged

        ' -1 comes from clearing, so there is no profile to copy into the fields.
        If cbProfile.SelectedIndex = -1 Then
            Exit Sub
        End If

        With profiles(cbProfile.SelectedIndex)

            txtNick.Text = .nick
            txtPass.Text = .pass
            cbGames.SelectedItem = .gameTitle
            txtIP.Text = .ip
            txtPort.Text = .port
            ' - This code is needed this way because of how the IRC profile combobox works. If no profile is specified within the Server profile, it defaults to index 0 (the 'None' option) and cannot retain a NULL value.
            If profiles(cbProfile.SelectedIndex).IRCProfile = Nothing Then
                ' In VB, comparing a String to Nothing with = also matches an empty string, so an
                ' empty IRC profile falls back to None as well.
                cbIRCProfiles.SelectedIndex = 0
            Else
                cbIRCProfiles.SelectedItem = .IRCProfile
            End If

            txtCommands.Text = .commands

        End With


    End Sub

    Private Sub cbIRCProfiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbIRCProfiles.SelectedIndexChanged

        ' Whenever the IRC list loses its selection, for example after it is cleared, it goes back
        ' to None, so a selection is kept whenever the list has items.
        If cbIRCProfiles.SelectedIndex = -1 Then
            cbIRCProfiles.SelectedIndex = 0
        End If

    End Sub

#End Region

    ' TestMenu Code.

#Region "TestMenu"

    Private Sub miTestMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTestMode.Click

        ' Each test menu toggle saves its flag first and then calls the routine that applies it.
        miTestMode.Checked = Not (miTestMode.Checked)
        My.Settings.testMode = miTestMode.Checked
        testModeSettings()

    End Sub

    Private Sub miDebugMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDebugMode.Click

        miDebugMode.Checked = Not (miDebugMode.Checked)
        My.Settings.debugMode = miDebugMode.Checked
        debugModeSettings()

    End Sub

    Private Sub miHideTestMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miHideTestMenu.Click

        miHideTestMenu.Checked = Not (miHideTestMenu.Checked)
        ' The setting is stored inverted: a checked Hide item means testMenu is False.
        My.Settings.testMenu = Not (miHideTestMenu.Checked)
        hideTestMenu()

    End Sub

    Private Sub miTestButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTestButton.Click

        ' Only one particular nickname in txtNick opens Form2; any other value shows a message.
        If txtNick.Text = "Dorravia" Then
            Form2.Show()
        Else
            MsgBox("Just an extra button for testing purposes.")
        End If

    End Sub

#End Region

    ' Return Key Preferences

#Region "ReturnKey"

    Private Sub miLaunchSinglePlayerOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miLaunchSinglePlayerOption.Click
        ReturnKeyBehavior(sender)
    End Sub

    Private Sub miConnectToServerOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miConnectToServerOption.Click
        ReturnKeyBehavior(sender)
    End Sub

    Private Sub miAdvanceFieldOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReturnKeyBehavior(sender)
    End Sub

    Private Sub miDoNothingOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miDoNothingOption.Click
        ReturnKeyBehavior(sender)
    End Sub

    ' Bounces a true (checked) value on click to the other menu items.
    Public Sub ReturnKeyBehavior(ByVal sender As Object)

        ' The items act like radio buttons: all are reset, then the clicked one is checked and
        ' disabled so clicking it again cannot uncheck it.
        miLaunchSinglePlayerOption.Checked = False
        miLaunchSinglePlayerOption.Enabled = True
        miConnectToServerOption.Checked = False
        miConnectToServerOption.Enabled = True
        miDoNothingOption.Checked = False
        miDoNothingOption.Enabled = True

        ' sender is typed as Object, so these member calls are late-bound and reach the menu item
        ' that raised the click.
        sender.checked = True
        sender.enabled = False
        My.Settings.RK_LSP = miLaunchSinglePlayerOption.Checked
        My.Settings.RK_CTS = miConnectToServerOption.Checked
        My.Settings.RK_DN = miDoNothingOption.Checked
        My.Settings.RK_LSP_enabled = miLaunchSinglePlayerOption.Enabled
        My.Settings.RK_CTS_enabled = miConnectToServerOption.Enabled
        My.Settings.RK_DN_enabled = miDoNothingOption.Enabled
    End Sub

    Private Sub detectReturnKeypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles txtNick.KeyPress, txtIP.KeyPress, txtPort.KeyPress, txtPass.KeyPress, txtCommands.KeyPress

        ' Asc of the Enter character is 13, the same value as Keys.Enter. PerformClick does
        ' nothing on a disabled button, so Enter cannot launch while fieldTextChanged has a button
        ' disabled.
        If Asc(e.KeyChar) = Keys.Enter Then
            If miLaunchSinglePlayerOption.Checked = True Then
                btnLaunchSP.PerformClick()
            ElseIf miConnectToServerOption.Checked = True Then
                btnConnect.PerformClick()
            ElseIf miDoNothingOption.Checked = True Then
                Exit Sub
            Else
                Exit Sub
            End If

            ' The key is marked handled only after a button click. With Do Nothing chosen, or no
            ' option checked, the sub exits first and Enter is processed normally.
            e.Handled = True ' ! This line is the only reason I needed this sub. ! 

        End If
    End Sub

#End Region

End Class
