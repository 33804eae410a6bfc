Public Class frmAddGame
    Dim editMode As Boolean = False 'If the user is editing a game then True
    ''' <summary>
    ''' Read by saveGame: a save that adds a game clears the server profile choice.
    ''' </summary>
    Public newGame As Boolean = True

    Public Sub createNew()
        Me.Text = "Add Game"
        blankAllFields()
        editMode = False
        newGame = True
    End Sub

    Public Sub blankAllFields()
        txtTitle.Text = String.Empty
        txtPath.Text = String.Empty
    End Sub

    Public Sub edit()
        ' Dropdown item i maps to Games(i), as built by the rebuild loop in saveGameEntry.
        txtTitle.Text = Games(Form1.cbGames.SelectedIndex).gameTitle
        txtPath.Text = Games(Form1.cbGames.SelectedIndex).path
        Me.Text = "Edit Game"
        editMode = True
        newGame = False
    End Sub

    Private Sub frmAddGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        enableSaveButton()
        txtTitle.Select()
    End Sub

    Public Sub enableSaveButton() Handles txtTitle.TextChanged, txtPath.TextChanged
        ' Save is enabled only while the title and the path hold text.
        If String.IsNullOrEmpty(txtTitle.Text) = True Or String.IsNullOrEmpty(txtPath.Text) = True Then
            btnSave.Enabled = False
        Else
            btnSave.Enabled = True
        End If
    End Sub

    Private Sub btnLocate_Click(sender As Object, e As EventArgs) Handles btnLocate.Click
        Dim OFD As New OpenFileDialog
        OFD.AutoUpgradeEnabled = False
        If DialogResult.OK = OFD.ShowDialog Then
            txtPath.Text = OFD.FileName
        End If
    End Sub

    Private Sub saveGameEntry(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim indexNum As Integer
        ' Games stays Nothing until a games file was read.
        If Games Is Nothing Then
            ReDim Preserve Games(-1)
        End If

        If editMode = True Then
            indexNum = Form1.cbGames.SelectedIndex
        Else
            ReDim Preserve Games(Games.Length)
            indexNum = Games.Length - 1
        End If

        Games(indexNum).gameTitle = txtTitle.Text
        Games(indexNum).path = txtPath.Text

        ' Both lists are rebuilt in array order, so a combo index is also the array index.
        Form1.cbGames.Items.Clear()
        frmNewProfile.cbGames.Items.Clear()
        For x As Integer = 0 To Games.Length - 1
            Form1.cbGames.Items.Add(Games(x).gameTitle)
            frmNewProfile.cbGames.Items.Add(Games(x).gameTitle)
        Next
        ' deleteGame may have cleared newGame since this dialog was set up.
        newGame = Not editMode
        saveGame()

        Form1.cbGames.SelectedIndex = indexNum
        Me.Close()
    End Sub

    ' The profile dialog shows this form as it is, so each close leaves it ready to add a game.
    Private Sub frmAddGame_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        createNew()
    End Sub

    Private Sub closeForm(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

End Class
