' Keeps the list of games, each a title and an executable path, in memory, in the game lists of
' Form1 and frmNewProfile, and in a key=value file. It also starts a game, optionally followed by
' an IRC auth. There is no placeholder entry here, so array index, combo position and
' My.Settings.lastGameTitle all count from 0, with -1 meaning no game. deleteCheck asks before
' deleteGame removes the selected game, and saveGame then rewrites the whole file.
Imports System.IO

Module mdlGames
    Public Structure Game
        Public gameTitle, path As String
    End Structure
    Public gamesFile As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D-Asterisk\games.ein")
    Public Games() As Game

    Public Sub createGamesFile()
        ' -1 marks that no game is selected, since the new file is empty.
        My.Settings.lastGameTitle = -1
        File.Create(gamesFile).Close()
    End Sub

    ''' <summary>
    ''' Writes each game as a separator line followed by GAMETITLE and PATH, replacing the file. A
    ''' missing file is first created through createGamesFile, which also resets lastGameTitle.
    ''' </summary>
    Public Sub saveGame()
        If Not File.Exists(gamesFile) Then
            If Not Directory.Exists(filesPath) Then
                createFileDir()
            End If
            createGamesFile()
        End If
        Dim sw As StreamWriter = New StreamWriter(gamesFile)
        For x = 0 To Games.Length - 1
            sw.WriteLine("==========================================")
            sw.WriteLine("GAMETITLE=" & Games(x).gameTitle)
            sw.WriteLine("PATH=" & Games(x).path)
        Next
        sw.Close()
        ' A set newGame flag clears Form1's profile selection after the save.
        If frmAddGame.newGame Then
            Form1.cbProfile.SelectedIndex = -1
        End If
    End Sub

    Public Sub loadGames()
        If Directory.Exists(filesPath) Then
            If File.Exists(gamesFile) Then
                ' Starts from an empty array so the first GAMETITLE lands at index 0. An empty
                ' file leaves Games empty and i at -1, so no items are added.
                ReDim Preserve Games(-1)
                Dim sr As StreamReader = New StreamReader(gamesFile)
                Dim i As Integer = -1
                Do Until sr.EndOfStream
                    Dim arr() As String = sr.ReadLine.Split({"="c}, 2)
                    Select Case arr(0).ToUpper
                        Case "GAMETITLE"
                            ' A GAMETITLE line opens a new game and a PATH line fills in the
                            ' latest one. Three titles give indices 0 to 2 and i = 2.
                            ReDim Preserve Games(Games.Length)
                            i += 1
                            Games(i).gameTitle = arr(1)
                        Case "PATH"
                            Games(i).path = arr(1)
                    End Select
                Loop
                ReDim Preserve Games(i)
                sr.Close()
                For x = 0 To i
                    Form1.cbGames.Items.Add(Games(x).gameTitle)
                    frmNewProfile.cbGames.Items.Add(Games(x).gameTitle)
                Next
            Else
                createGamesFile()
            End If
        Else
            createFileDir()
            createGamesFile()
        End If
    End Sub

    Public Sub launchGame(exePath As String)
        Try
            ' In normal mode the executable is started. In debug mode the path is only shown in a
            ' message box and auth runs without the delay.
            If Not My.Settings.debugMode Then
                Try
                    Shell(exePath, AppWinStyle.NormalFocus)
                Catch ex As Exception
                    ' A failed start shows the game title and the error, then returns, so no IRC
                    ' auth is tried.
                    MsgBox(Form1.cbGames.Text & vbNewLine & vbNewLine & ex.Message)
                    Exit Sub
                End Try
                ' Index 0 of the IRC list is None, so auth runs only for a real IRC profile, after
                ' wait(15000).
                If Form1.cbIRCProfiles.SelectedIndex > 0 Then
                    wait(15000)
                    auth()
                End If
            Else
                If My.Settings.debugMode Then
                    MsgBox(exePath)
                    If Form1.cbIRCProfiles.SelectedIndex > 0 Then
                        auth()
                    End If
                End If
            End If
        Catch ex As Exception
            ' Catches errors from wait or auth, such as a failed connection or a bad port, and
            ' shows their message.
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub deleteGame()
        If Games IsNot Nothing AndAlso Games.Length > 0 Then
            Dim remaining() As Game = Nothing
            Dim remainingCount As Integer = 0
            ' Sized one below Games.Length. Every entry except the selected index is copied in
            ' order.
            ReDim Preserve remaining(Games.Length - 2)
            For x = 0 To Games.Length - 1
                If x <> Form1.cbGames.SelectedIndex Then
                    remaining(remainingCount) = Games(x)
                    remainingCount += 1
                End If
            Next
            Games = remaining
            ' The combo index equals the array index, so the same position is removed from the array and
            ' from both game lists.
            frmNewProfile.cbGames.Items.RemoveAt(Form1.cbGames.SelectedIndex)
            Form1.cbGames.Items.RemoveAt(Form1.cbGames.SelectedIndex)
            ' If games remain, the first is selected and stored; an empty list stores -1.
            If Form1.cbGames.Items.Count > 0 Then
                Form1.cbGames.SelectedIndex = 0
                My.Settings.lastGameTitle = 0
            Else
                My.Settings.lastGameTitle = -1
            End If
            ' Keeps saveGame from clearing Form1's profile selection after a deletion.
            frmAddGame.newGame = False
            saveGame()
        End If
    End Sub
    Public Sub deleteCheck()
        Dim isUsed As Boolean = False
        For x = 0 To Profiles.Length - 1
            ' Profiles refer to a game by its title, so any profile with the selected game's title
            ' counts as a use. Form1.cbGames must have a selection, because its index reads Games
            ' directly.
            If Profiles(x).gameTitle = Games(Form1.cbGames.SelectedIndex).gameTitle Then
                isUsed = True
                x = Profiles.Length - 1
            End If
        Next
        If Not isUsed Then
            If MsgBox("You are about to remove a game from the list." & vbNewLine & _
                  vbNewLine & "Do you want to continue?", MsgBoxStyle.YesNo, "Remove Game from list") = MsgBoxResult.Yes Then
                deleteGame()
            End If
        Else
            If MsgBox("This game is in use by one or more profiles. Removing it will likely cause the program to malfunction." & vbNewLine & _
               vbNewLine & "Do you want to continue?", MsgBoxStyle.YesNo, "Game in use") = MsgBoxResult.Yes Then
                deleteGame()
            End If
        End If
    End Sub
End Module
