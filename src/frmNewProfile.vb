''' <summary>
''' Collects one profile's fields, either blank (createNew, blankAllFields), copied from Form1's
''' current fields (dataImport), or loaded for editing the profile selected in Form1.cbProfile
''' (edit). The editMode flag set by these methods decides whether a save overwrites Profiles at
''' Form1's selected index or appends a new entry. The save button stays enabled only while nick,
''' game, IP, port and server name are filled. Clicking it runs the duplicate-name check in
''' saveCheck, then saveNewProfile rebuilds Form1's profile list, calls saveProfiles and closes the
''' form.
''' </summary>
Public Class frmNewProfile
    Dim editMode As Boolean = False
    Dim indexNum As Integer

    Public Sub createNew()
        blankAllFields()
    End Sub


    Private Sub frmNewProfile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' It is disabled first and then recomputed from the current fields, so a form filled by
        ' edit or dataImport with every required field can save straight away.
        btnSave.Enabled = False
        enableSaveButton()
        txtNick.Select()
    End Sub

    Private Sub closeForm(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub btnAddGame_Click(sender As Object, e As System.EventArgs) Handles btnAddGame.Click
        frmAddGame.ShowDialog(Me)
    End Sub

    Public Sub blankAllFields()
        txtNick.Text = String.Empty
        txtPass.Text = String.Empty
        cbGames.SelectedIndex = -1
        txtIP.Text = String.Empty
        txtPort.Text = String.Empty
        txtCommands.Text = String.Empty
        ' Index 0 selects the first IRC profile rather than leaving none selected.
        cbIRCProfiles.SelectedIndex = 0
        txtServerName.Text = String.Empty
        Me.Text = "New Profile"
        btnSave.Text = "Save New Profile"
        editMode = False
    End Sub

    Public Sub dataImport()
        blankAllFields()
        txtNick.Text = Form1.txtNick.Text
        txtPass.Text = Form1.txtPass.Text
        ' The server name stays blank here, so an imported profile must be given a new name before
        ' saving.
        cbGames.SelectedIndex = Form1.cbGames.SelectedIndex
        cbIRCProfiles.SelectedIndex = Form1.cbIRCProfiles.SelectedIndex
        txtIP.Text = Form1.txtIP.Text
        txtPort.Text = Form1.txtPort.Text
        txtCommands.Text = Form1.txtCommands.Text
        Me.Text = "New Profile"
    End Sub

    Public Sub edit()
        dataImport()
        cbGames.SelectedIndex = Form1.cbGames.SelectedIndex
        ' The server name is read from the stored profile at Form1's selected index, not from
        ' Form1's fields.
        txtServerName.Text = Profiles(Form1.cbProfile.SelectedIndex).serverName
        Me.Text = "Edit Profile"
        btnSave.Text = "Save"
        editMode = True
    End Sub

    Public Sub saveCheck() Handles btnSave.Click
        Dim nameDupCheck As Boolean = False

        Try
            For x As Integer = 0 To Profiles.Length - 1
                Dim comboName As String = Profiles(x).gameTitle & " - " & Profiles(x).serverName
                Dim fieldName As String = cbGames.SelectedItem & " - " & txtServerName.Text

                ' The profile being edited is skipped, so saving an edit without renaming it does
                ' not match itself. For example, if profile 2 "CS - Main" is edited and kept as
                ' "CS - Main", x = 2 matches but is ignored.
                If comboName = fieldName And Not (editMode And x = Form1.cbProfile.SelectedIndex) Then
                    'End duplication loop...
                    nameDupCheck = True
                    ' Setting x to the last index makes Next step past the bound, which ends the
                    ' loop.
                    x = Profiles.Length - 1
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        Try
            If nameDupCheck = True Then
                MsgBox("Error: Name already in use! Please choose a profile name that is unique.")
            ElseIf nameDupCheck = False Then
                saveNewProfile()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub saveNewProfile()
        If Profiles Is Nothing Then
            ' A zero-length array gives Length 0 below, so the first new profile lands at index 0.
            ReDim Preserve Profiles(-1)
        End If

        If editMode = True Then
            indexNum = Form1.cbProfile.SelectedIndex
        Else
            ' This grows the array by one. With Length 3, the upper bound becomes 3, so the new
            ' slot is index 3.
            ReDim Preserve Profiles(Profiles.Length)
            indexNum = Profiles.Length - 1
        End If

        With Profiles(indexNum)
            .nick = txtNick.Text
            .pass = txtPass.Text
            .ip = txtIP.Text
            .port = txtPort.Text
            .commands = txtCommands.Text
            .gameTitle = cbGames.SelectedItem
            .IRCProfile = cbIRCProfiles.SelectedItem
            .serverName = txtServerName.Text
            .profileName = .gameTitle & " - " & .serverName
        End With

        ' The list is rebuilt from the array so that combo indexes equal Profiles indexes, which
        ' edit and saveCheck rely on.
        Form1.cbProfile.Items.Clear()
        For x As Integer = 0 To Profiles.Length - 1
            Form1.cbProfile.Items.Add(Profiles(x).profileName)
        Next
        saveProfiles()
        ' The saved profile is selected only after the rebuild, so indexNum points at its new
        ' entry.
        Form1.cbProfile.SelectedIndex = indexNum
        Me.Close()
    End Sub


    Private Sub txtIP_TextChanged(sender As Object, e As System.EventArgs) Handles txtIP.TextChanged
        Dim allowedCharacters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz1234567890.-"
        Dim inputText As String = txtIP.Text

        ' Removes every copy of each character not in allowedCharacters. For example,
        ' "my host:27015" becomes "myhost27015".
        For i As Integer = 0 To txtIP.Text.Length - 1
            Dim testCharacter As String = txtIP.Text.Substring(i, 1)
            If Not allowedCharacters.Contains(testCharacter) Then
                inputText = inputText.Replace(testCharacter, String.Empty)
            End If
        Next

        txtIP.Text = inputText
        ' Replacing Text moves the caret, so it is put back at the end. The assignment raises
        ' TextChanged only if something was removed, and that pass finds nothing left to strip.
        txtIP.Select(txtIP.Text.Length, 0)

    End Sub

    Public Sub enableSaveButton() Handles txtNick.TextChanged, cbGames.SelectedIndexChanged, txtIP.TextChanged, txtPort.TextChanged, txtServerName.TextChanged
        ' Or does not short-circuit, so every check runs. Password, commands and the IRC profile
        ' are not required.
        If String.IsNullOrEmpty(txtNick.Text) = True Or cbGames.SelectedIndex < 0 = True or String.IsNullOrEmpty(txtIP.Text) = True Or String.IsNullOrEmpty(txtPort.Text) = True or String.IsNullOrEmpty(txtServerName.Text) = True Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub btnAddIRC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddIRC.Click
        frmNewIRCProfile.ShowDialog(Me)
    End Sub

End Class
