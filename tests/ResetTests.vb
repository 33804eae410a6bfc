''' <summary>
''' Checks the reset menu items: clearing the default profile, resetting the fields, the three
''' purges and the complete reset. StartWithEverything gives each test one game, one profile, one
''' IRC profile and saved last values pointing at them, so every reset has something to undo. The
''' purge test then adds fresh entries to show that the purged ones are not written back with them.
''' </summary>
Public Class ResetTests

    Private Shared Sub StartWithEverything()
        Start(GameLine("Game A", "/g/a"), ProfileLine("Game A", "Main", "me", "1.2.3.4", "4848"), IRCLine("me", "pw", "irc.local", "6667", "Bot"),
              Sub()
                  Settings.lastNick = "me"
                  Settings.lastGameTitle = 0
                  Settings.lastProfile = 0
                  Settings.lastIRC = 1
                  Settings.closeOnConnect = True
              End Sub)
    End Sub

    ' Clear Saved Default Profile.
    Public Sub ClearSavedDefaultProfile()
        StartWithEverything()
        ' This selection comes from lastProfile = 0, which the clear must undo in both Settings
        ' and the list.
        Equal(0, Forms.Form1.cbProfile.SelectedIndex)
        Forms.Form1.miClearProfile.PerformClick()
        Equal(-1, Settings.lastProfile)
        Equal(-1, Forms.Form1.cbProfile.SelectedIndex)
    End Sub

    ' Reset Fields, outside test mode, clears the saved settings and the fields.
    Public Sub ResetFieldsOutsideTestMode()
        StartWithEverything()
        Forms.Form1.miClearDefaultFields.PerformClick()
        ' Game and profile go to -1, meaning nothing selected, while IRC goes to 0, the None
        ' entry.
        Equal("|-1|-1|0|False", String.Join("|", Settings.lastNick, Settings.lastGameTitle, Settings.lastProfile, Settings.lastIRC, Settings.closeOnConnect))
        Equal("|-1|0", String.Join("|", Forms.Form1.txtNick.Text, Forms.Form1.cbGames.SelectedIndex, Forms.Form1.cbIRCProfiles.SelectedIndex))
        Check(Not Forms.Form1.btnLaunchSP.Enabled, "buttons disabled")
    End Sub

    ' The purges delete the files and the lists; what is saved next is written, and the purged stay gone.
    Public Sub PurgesForgetThePurged()
        StartWithEverything()
        Forms.Form1.miPurgeGamesList.PerformClick()
        Forms.Form1.miPurgeProfiles.PerformClick()
        Forms.Form1.miPurgeIRCProfiles.PerformClick()
        Check(Not File.Exists(gamesFile) AndAlso Not File.Exists(profilesFile) AndAlso Not File.Exists(IRCFile), "files deleted")
        ' cbIRCProfiles keeps its None entry after the purge, while the games and profile lists
        ' end up empty.
        Equal("||None", Items(Forms.Form1.cbGames) & "|" & Items(Forms.Form1.cbProfile) & "|" & Items(Forms.Form1.cbIRCProfiles))

        ' The games file is written afresh with only the added game, and Game A must not come
        ' back.
        Drive(Sub() Click(Forms.Form1.pbAddGame), FillGame("Game B", "/g/b"))
        Equal("Game B", Items(Forms.Form1.cbGames))
        Check(Not Lines(gamesFile).Contains("Game A"), "games.ein holds only the new game")

        Forms.Form1.txtNick.Text = "me"
        Forms.Form1.txtIP.Text = "1.2.3.4"
        Forms.Form1.txtPort.Text = "4848"
        ' The new profile is named after Game B although the test never selects a game, so the
        ' added game must be the one selected.
        Drive(Sub() Click(Forms.Form1.pbSaveAsNewServerProfile), SaveAs("New"))
        Equal("Game B - New", Items(Forms.Form1.cbProfile))
        Check(Not Lines(profilesFile).Contains("Main") AndAlso Lines(profilesFile).Contains("PROFILENAME=Game B - New"), "profiles.ein holds only the new profile")

        ' FillIRC from IRCTests answers the IRC window, and the new entry follows None in the
        ' list.
        Drive(Sub() Click(Forms.Form1.pbAddIRCProfile), IRCTests.FillIRC("carol", "cpw", "127.0.0.1", "6667", "AuthBot", New List(Of Boolean)))
        Equal("None|AuthBot@127.0.0.1:6667 as carol", Items(Forms.Form1.cbIRCProfiles))
        Check(Lines(IRCFile).Contains("NICK=carol") AndAlso Not Lines(IRCFile).Contains("NICK=me"), "IRCprofiles.ein holds only the new IRC profile")
    End Sub

    ' Complete Reset runs every step, outside test mode too.
    Public Sub CompleteReset()
        StartWithEverything()
        ' Complete Reset needs no test mode and leaves the same empty state that the purges and
        ' the field reset give together.
        Forms.Form1.miCompleteReset.PerformClick()
        Check(Not File.Exists(gamesFile) AndAlso Not File.Exists(profilesFile) AndAlso Not File.Exists(IRCFile), "files deleted")
        Equal("|-1|", Settings.lastNick & "|" & Settings.lastProfile & "|" & Items(Forms.Form1.cbGames))
        Equal("None", Items(Forms.Form1.cbIRCProfiles))
    End Sub

End Class
