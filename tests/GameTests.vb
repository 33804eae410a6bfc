''' <summary>
''' Tests the game list through the main window's picture-box buttons, each test beginning with a
''' fresh Start over games.ein text built by GameLine and ProfileLine. Drive answers the add or edit
''' dialog with FillGame, and message boxes with Yes, with No or with no step at all. The texts it
''' returns are checked first: a dialog's title, or the opening words of a message. Each test then
''' compares both combo boxes and games.ein.
''' </summary>
Public Class GameTests

    ' A game added, then edited, reaches games.ein and both game lists.
    Public Sub AddThenEditGame()
        Start()
        ' With nothing selected, Edit shows only a message box, which Drive closes because no step
        ' is given.
        Equal("You must select a game first!", Drive(Sub() Click(Forms.Form1.pbEditGame))(0))
        Dim saveEnabled As New List(Of Boolean)
        ' saveEnabled records Save's state after the title and again after the path, so
        ' "False|True" means the title alone is not enough to enable Save.
        Dim said = Drive(Sub() Click(Forms.Form1.pbAddGame), FillGame("Game A", "/g/a", saveEnabled))
        Equal("Add Game", said(0))
        Equal("False|True", String.Join("|", saveEnabled), "Save enabled only with title and path")
        Equal("Game A", Items(Forms.Form1.cbGames))
        Equal("Game A", Items(Forms.frmNewProfile.cbGames))
        ' saveGameEntry selects the index it wrote to, which is 0 for the first game added.
        Equal(0, Forms.Form1.cbGames.SelectedIndex)
        Check(Lines(gamesFile).Contains("GAMETITLE=Game A|PATH=/g/a"), "games.ein holds the game")

        ' Edit loads the selected entry at index 0, so the save replaces it and each list still
        ' holds one title.
        said = Drive(Sub() Click(Forms.Form1.pbEditGame), FillGame("Game A2", "/g/a2"))
        Equal("Edit Game", said(0))
        Equal("Game A2", Items(Forms.Form1.cbGames))
        Equal("Game A2", Items(Forms.frmNewProfile.cbGames))
        Check(Lines(gamesFile).Contains("GAMETITLE=Game A2|PATH=/g/a2"), "games.ein holds the edit")
    End Sub

    ' Locate puts the chosen file into the path field.
    Public Sub LocatePutsChosenFileIntoPath()
        Start()
        Dim chosen As String = Nothing
        Drive(Sub() Click(Forms.Form1.pbAddGame),
              Sub(f)
                  Forms.frmAddGame.btnLocate.PerformClick()
                  chosen = Forms.frmAddGame.txtPath.Text
                  ' No Save is pressed, so the step closes the add dialog itself.
                  f.Close()
              End Sub,
              PickFile("/usr/bin/env"))
        Equal("/usr/bin/env", chosen)
    End Sub

    ' A game added from the profile dialog shows in that dialog's list.
    Public Sub AddGameFromProfileDialog()
        Start(GameLine("Game A", "/g/a"))
        Dim listed As String = Nothing
        ' Add Game on the profile dialog opens frmAddGame on top of it, and FillGame, the second
        ' step, answers that window.
        Drive(Sub() Click(Forms.Form1.pbSaveAsNewServerProfile),
              Sub(f)
                  Forms.frmNewProfile.btnAddGame.PerformClick()
                  listed = Items(Forms.frmNewProfile.cbGames)
                  f.Close()
              End Sub,
              FillGame("Game B", "/g/b"))
        Equal("Game A|Game B", listed)
        ' saveGameEntry rebuilds both combo boxes, so the main window's list gains Game B as well.
        Equal("Game A|Game B", Items(Forms.Form1.cbGames))
    End Sub

    ' Delete asks first, and warns when a server profile uses the game.
    Public Sub DeleteGameWarnsWhenInUse()
        ' Only Game B appears in a profile, so index 1 brings up the in-use warning and index 0
        ' the plain question.
        Start(GameLine("Game A", "/g/a") & GameLine("Game B", "/g/b"), ProfileLine("Game B", "Main", "me", "1.2.3.4", "4848"))
        Dim said = Drive(Sub() Click(Forms.Form1.pbDeleteGame))
        Equal("You must select a game first!", said(0))

        Forms.Form1.cbGames.SelectedIndex = 1
        ' Answering No keeps Game B, so both titles remain.
        said = Drive(Sub() Click(Forms.Form1.pbDeleteGame), No)
        Check(said(0).StartsWith("This game is in use by one or more profiles."), "in-use warning: " & said(0))
        Equal("Game A|Game B", Items(Forms.Form1.cbGames))

        Forms.Form1.cbGames.SelectedIndex = 0
        said = Drive(Sub() Click(Forms.Form1.pbDeleteGame), Yes)
        Check(said(0).StartsWith("You are about to remove a game from the list."), "plain question: " & said(0))
        Equal("Game B", Items(Forms.Form1.cbGames))
        Equal("Game B", Items(Forms.frmNewProfile.cbGames), "the profile dialog's list follows")
        Check(Not Lines(gamesFile).Contains("Game A"), "games.ein no longer holds the game")
    End Sub

    ' A first run has no profiles file; deleting a game must still ask and delete.
    Public Sub DeleteGameWithoutProfilesFile()
        ' No profiles text is passed, so Start writes only games.ein.
        Start(GameLine("Game A", "/g/a"))
        Forms.Form1.cbGames.SelectedIndex = 0
        Dim said = Drive(Sub() Click(Forms.Form1.pbDeleteGame), Yes)
        ' A count of one means the question was the only window that opened.
        Check(said.Count = 1 AndAlso said(0).StartsWith("You are about to remove a game"), "asked: " & String.Join(" / ", said))
        ' An empty combo box joins to "".
        Equal("", Items(Forms.Form1.cbGames))
    End Sub

End Class
