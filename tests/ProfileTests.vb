''' <summary>
''' Exercises Form1's server-profile buttons (save as new, edit and delete) and picking from
''' cbProfile. Each test seeds games and profiles through Start and answers the profile window with
''' the handler passed to Drive. It then checks both the cbProfile items and the lines of
''' profilesFile, so a change must reach the list and the file alike. Listed names join the game
''' title and the server name with " - ".
''' </summary>
Public Class ProfileTests

    ' On a first run with no profiles file, the fields become a profile; a duplicate name is refused.
    Public Sub SaveAsNewProfileRefusesDuplicate()
        Start(GameLine("Game A", "/g/a"))
        Forms.Form1.txtNick.Text = "me"
        Forms.Form1.cbGames.SelectedIndex = 0
        Forms.Form1.txtIP.Text = "1.2.3.4"
        Forms.Form1.txtPort.Text = "4848"

        Dim saveEnabled As New List(Of Boolean)
        ' SaveAs is given saveEnabled to record the Save button's state. The expected False then
        ' True shows that Save stays off until a server name is typed.
        Dim said = Drive(Sub() Click(Forms.Form1.pbSaveAsNewServerProfile), SaveAs("Main", saveEnabled))
        Equal("New Profile", String.Join(" / ", said))
        Equal("False|True", String.Join("|", saveEnabled), "Save enabled only with a server name")
        Equal("Game A - Main", Items(Forms.Form1.cbProfile))
        Equal(0, Forms.Form1.cbProfile.SelectedIndex)
        Check(Lines(profilesFile).Contains("PROFILENAME=Game A - Main"), "profiles.ein holds the profile")

        ' Saving the same name for the same game again adds the duplicate error after the window
        ' title and leaves the list at one entry.
        said = Drive(Sub() Click(Forms.Form1.pbSaveAsNewServerProfile), SaveAs("Main"))
        Equal("New Profile / Error: Name already in use! Please choose a profile name that is unique.", String.Join(" / ", said))
        Equal("Game A - Main", Items(Forms.Form1.cbProfile))
    End Sub

    ' The edited profile replaces the selected one.
    Public Sub EditProfile()
        Start(GameLine("Game A", "/g/a"), ProfileLine("Game A", "Main", "me", "1.2.3.4", "4848") & ProfileLine("Game A", "Other", "you", "5.6.7.8", "4849"))
        ' With no profile picked, Edit answers with the refusal text.
        Dim said = Drive(Sub() Click(Forms.Form1.pbEditServerProfile))
        Equal("You must select a profile first!", said(0))

        ' Index 1 is the Other profile, so the rename must replace it while Main keeps its place.
        Pick(Forms.Form1.cbProfile, 1)
        said = Drive(Sub() Click(Forms.Form1.pbEditServerProfile), SaveAs("Renamed"))
        Equal("Edit Profile", said(0))
        Equal("Game A - Main|Game A - Renamed", Items(Forms.Form1.cbProfile))
        ' The IP and port come from Other, which shows that editing starts from the picked
        ' profile's fields and here changes only the server name in the stored KEY=VALUE line.
        Check(Lines(profilesFile).Contains("IP=5.6.7.8|PORT=4849|COMMANDS=|IRCPROFILE=None|SERVERNAME=Renamed"), "profiles.ein holds the edit")
    End Sub

    ' Delete asks first; the last one gone clears the fields.
    Public Sub DeleteProfile()
        Start(GameLine("Game A", "/g/a"), ProfileLine("Game A", "Main", "me", "1.2.3.4", "4848"))
        Dim said = Drive(Sub() Click(Forms.Form1.pbDeleteServerProfile))
        Equal("You must select a profile first!", said(0))

        Pick(Forms.Form1.cbProfile, 0)
        ' No is the answer given to the confirmation, and it must leave the profile listed.
        said = Drive(Sub() Click(Forms.Form1.pbDeleteServerProfile), No)
        Equal("Game A - Main", Items(Forms.Form1.cbProfile))
        said = Drive(Sub() Click(Forms.Form1.pbDeleteServerProfile), Yes)
        Check(said(0).StartsWith("You are about to remove a server profile."), said(0))
        Equal("", Items(Forms.Form1.cbProfile))
        ' Removing the last profile also empties the fields that it had filled.
        Equal("", Forms.Form1.txtNick.Text)
        Check(Not Lines(profilesFile).Contains("Main"), "profiles.ein no longer holds it")
    End Sub

    ' Picking a profile fills the fields, its game and IRC profile; editing a field detaches it.
    Public Sub PickProfileFillsFieldsAndEditingDetaches()
        ' The profile belongs to Game B, the second game, so picking it must move cbGames off the
        ' first entry. The password holding "=" and the commands holding a space and "=" check
        ' that such values come back whole from the KEY=VALUE file.
        Start(GameLine("Game A", "/g/a") & GameLine("Game B", "/g/b"),
              ProfileLine("Game B", "Main", "me", "1.2.3.4", "4848", "Bot@irc.local:6667 as me", "se=cret", "+set a=1"),
              IRCLine("me", "pw", "irc.local", "6667", "Bot"))
        Pick(Forms.Form1.cbProfile, 0)
        Equal(0, Forms.Form1.cbProfile.SelectedIndex)
        ' The port is compared trimmed, as the port box's text may carry spaces.
        Equal("me|se=cret|Game B|1.2.3.4|4848|+set a=1|Bot@irc.local:6667 as me",
              String.Join("|", Forms.Form1.txtNick.Text, Forms.Form1.txtPass.Text, Forms.Form1.cbGames.Text, Forms.Form1.txtIP.Text,
                          Forms.Form1.txtPort.Text.Trim(), Forms.Form1.txtCommands.Text, Forms.Form1.cbIRCProfiles.Text))
        Check(Forms.Form1.btnConnect.Enabled, "a complete profile enables Connect")

        ' Typing a new nick detaches the form from the profile, setting SelectedIndex to -1, and
        ' keeps the typed text rather than restoring Main's.
        Type(Forms.Form1.txtNick, "other")
        Equal(-1, Forms.Form1.cbProfile.SelectedIndex)
        Equal("other", Forms.Form1.txtNick.Text)
    End Sub

End Class
