''' <summary>
''' Creates or edits entries in the shared IRCprofiles array, where slot 0 stands for "None". A new
''' entry is appended, while edit() loads the entry at Form1's selected combo index and sets
''' editMode so that saving overwrites it. Any change in the five text boxes re-checks whether
''' saving is allowed. Saving writes the fields and rebuilds both profile combo boxes from the array
''' so that combo index i matches array slot i. It then persists the profiles and selects the saved
''' entry on Form1.
''' </summary>
Public Class frmNewIRCProfile
    Dim editMode As Boolean = False 'If the user is editing a profile then True
    Dim indexNum As Integer
    Dim oldIRC As String

    Public Sub createNew()
        Me.Text = "New IRC Profile"
        blankAllFields()
    End Sub

    Public Sub blankAllFields()
        txtNick.Text = String.Empty
        txtPass.Text = String.Empty
        txtIP.Text = String.Empty
        txtPort.Text = String.Empty
        txtBotName.Text = String.Empty
        editMode = False
    End Sub

    Public Sub edit()
        ' dataImport blanks the fields, which also resets editMode to False, so editMode must be
        ' set after this call.
        dataImport()
        txtNick.Text = IRCprofiles(Form1.cbIRCProfiles.SelectedIndex).nick
        txtPass.Text = IRCprofiles(Form1.cbIRCProfiles.SelectedIndex).pass
        txtIP.Text = IRCprofiles(Form1.cbIRCProfiles.SelectedIndex).server
        txtPort.Text = IRCprofiles(Form1.cbIRCProfiles.SelectedIndex).port
        txtBotName.Text = IRCprofiles(Form1.cbIRCProfiles.SelectedIndex).botName
        Me.Text = "Edit IRC Profile"
        btnSave.Text = "Save"
        editMode = True
    End Sub

    Public Sub dataImport()
        blankAllFields()
        Me.Text = "New IRC Profile"
    End Sub

    Private Sub frmNewIRCProfile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnSave.Enabled = False
        ' Re-checks the button state because edit() may have filled the fields before the form
        ' loads.
        Call enableSaveButton()
        txtNick.Select()
    End Sub

    Public Sub enableSaveButton() Handles txtPort.TextChanged, txtBotName.TextChanged, txtNick.TextChanged, txtIP.TextChanged, txtPass.TextChanged
        ' Saving needs all five fields non-empty; one blank field keeps the button disabled.
        If String.IsNullOrEmpty(txtNick.Text) = True Or String.IsNullOrEmpty(txtPass.Text) = True Or String.IsNullOrEmpty(txtIP.Text) = True Or String.IsNullOrEmpty(txtPort.Text) = True Or String.IsNullOrEmpty(txtBotName.Text) = True Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub saveIRC(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Only the "None" slot when no profiles were loaded, so a new profile goes to slot 1.
        If IRCprofiles Is Nothing Then
            Array.Resize(IRCprofiles, 1)
        End If

        If editMode = True Then
            ' The combo index can be used directly as the array slot because "None" occupies both
            ' index 0 and slot 0.
            indexNum = Form1.cbIRCProfiles.SelectedIndex
            oldIRC = Form1.cbIRCProfiles.SelectedItem
        Else
            ' For example, "None" plus two profiles gives Length 3, which is resized to 4, so the
            ' new profile goes to slot 3.
            Array.Resize(IRCprofiles, IRCprofiles.Length + 1)
            indexNum = IRCprofiles.Length - 1
        End If

        With IRCprofiles(indexNum)
            .nick = txtNick.Text
            .pass = txtPass.Text
            .server = txtIP.Text
            .port = txtPort.Text
            .botName = txtBotName.Text
        End With

        Form1.cbIRCProfiles.Items.Clear()
        frmNewProfile.cbIRCProfiles.Items.Clear()
        Form1.cbIRCProfiles.Items.Add("None")
        frmNewProfile.cbIRCProfiles.Items.Add("None")

        ' Starts at 1 because slot 0 is already shown as the "None" item added above.
        For i As Integer = 1 To IRCprofiles.Length - 1
            Form1.cbIRCProfiles.Items.Add(IRCprofiles(i).out)
            frmNewProfile.cbIRCProfiles.Items.Add(IRCprofiles(i).out)
        Next
        saveIRCProfiles()

        Form1.cbIRCProfiles.SelectedIndex = indexNum

        Me.Close()
    End Sub

    Private Sub txtIP_TextChanged(sender As Object, e As EventArgs) Handles txtIP.TextChanged
        Dim allowedCharacters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz1234567890.-"
        Dim inputText As String = txtIP.Text
        For i As Integer = 0 To (txtIP.Text.Length - 1)
            Dim testCharacter As String = txtIP.Text.Substring(i, 1)
            If allowedCharacters.Contains(testCharacter) = False Then
                ' Replace strips every occurrence of the rejected character, not only the one at
                ' position i.
                inputText = inputText.Replace(testCharacter, String.Empty)
            End If
        Next
        txtIP.Text = inputText
        ' Rewriting Text moves the caret, so this puts it back at the end.
        txtIP.Select(txtIP.Text.Length, 0)
    End Sub

    Private Sub closeForm(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

End Class
