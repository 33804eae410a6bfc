''' <summary>
''' Tests IRC profiles: the add and edit dialog through FillIRC, deletion with its in-use warning,
''' and the !auth menu item against a local IrcListener. Each list starts with None at index 0. An
''' entry reads as bot@server:port followed by "as" and the nick. Saves and deletes are checked in
''' both combo boxes and in IRCprofiles.ein. The auth test checks the lines the listener received,
''' looked up by command.
''' </summary>
Public Class IRCTests

    ' Fills the five fields with the password typed last, and records whether Save was enabled then.
    Friend Shared Function FillIRC(nick As String, pass As String, server As String, port As String, bot As String, saveEnabled As List(Of Boolean)) As Action(Of Form)
        Return Sub(f)
                   Dim dialog As frmNewIRCProfile = CType(f, frmNewIRCProfile)
                   dialog.txtNick.Text = nick
                   dialog.txtIP.Text = server
                   dialog.txtPort.Text = port
                   dialog.txtBotName.Text = bot
                   saveEnabled.Add(dialog.btnSave.Enabled)
                   dialog.txtPass.Text = pass
                   saveEnabled.Add(dialog.btnSave.Enabled)
                   dialog.btnSave.PerformClick()
                   ' If Save left the dialog open, the step closes it so Drive's window is dealt
                   ' with.
                   If f.Visible Then f.Close()
               End Sub
    End Function

    ' Add, edit, then delete an IRC profile; Save waits for the password.
    Public Sub AddEditDeleteIRCProfile()
        Start(GameLine("Game A", "/g/a"))
        Dim saveEnabled As New List(Of Boolean)
        ' FillIRC is the only step, so said(0) is the dialog's title.
        Dim said = Drive(Sub() Click(Forms.Form1.pbAddIRCProfile), FillIRC("me", "pw", "irc.local", "6667", "Bot", saveEnabled))
        Equal("New IRC Profile", said(0))
        Equal("False|True", String.Join("|", saveEnabled), "Save enabled once the password is typed")
        Equal("None|Bot@irc.local:6667 as me", Items(Forms.Form1.cbIRCProfiles))
        Equal("None|Bot@irc.local:6667 as me", Items(Forms.frmNewProfile.cbIRCProfiles))
        ' The new profile is selected at index 1, just after None.
        Equal(1, Forms.Form1.cbIRCProfiles.SelectedIndex)
        ' Taking the text from the first NICK onward leaves only the entry's fields to compare.
        Equal("NICK=me|PASS=pw|SERVER=irc.local|PORT=6667|BOTNAME=Bot", Lines(IRCFile).Substring(Lines(IRCFile).IndexOf("NICK")))

        ' Reusing saveEnabled appends two more states, which are not checked again.
        said = Drive(Sub() Click(Forms.Form1.pbEditIRCProfile), FillIRC("me", "pw2", "irc.local", "6667", "Bot2", saveEnabled))
        Equal("Edit IRC Profile", said(0))
        Equal("None|Bot2@irc.local:6667 as me", Items(Forms.Form1.cbIRCProfiles))
        Check(Lines(IRCFile).Contains("PASS=pw2"), "IRCprofiles.ein holds the edit")

        ' Index 1 is still selected after the edit, so Yes deletes it and the selection falls back
        ' to None at index 0.
        said = Drive(Sub() Click(Forms.Form1.pbDeleteIRCProfile), Yes)
        Check(said(0).StartsWith("You are about to remove an IRC profile."), said(0))
        Equal("None", Items(Forms.Form1.cbIRCProfiles))
        Equal("None", Items(Forms.frmNewProfile.cbIRCProfiles), "the profile dialog's list follows")
        Equal(0, Forms.Form1.cbIRCProfiles.SelectedIndex)
        Check(Not Lines(IRCFile).Contains("NICK="), "IRCprofiles.ein is empty")
    End Sub

    ' Deleting an IRC profile that a server profile uses warns first; None cannot be edited or deleted.
    Public Sub DeleteIRCProfileInUseWarns()
        ' The server profile's IRCPROFILE matches the text the list shows for the IRC entry, and
        ' the test expects that match to count as in use.
        Start(GameLine("Game A", "/g/a"), ProfileLine("Game A", "Main", "me", "1.2.3.4", "4848", "Bot@irc.local:6667 as me"), IRCLine("me", "pw", "irc.local", "6667", "Bot"))
        ' Neither Delete nor Edit accepts the selection that Start leaves, and both answer with
        ' the same message.
        Equal("You must select a profile first!", Drive(Sub() Click(Forms.Form1.pbDeleteIRCProfile))(0))
        Equal("You must select a profile first!", Drive(Sub() Click(Forms.Form1.pbEditIRCProfile))(0))
        Forms.Form1.cbIRCProfiles.SelectedIndex = 1
        ' Answering No leaves the profile in place.
        Dim said = Drive(Sub() Click(Forms.Form1.pbDeleteIRCProfile), No)
        Check(said(0).StartsWith("This IRC profile is in use by one or more profiles."), said(0))
        Equal("None|Bot@irc.local:6667 as me", Items(Forms.Form1.cbIRCProfiles))
    End Sub

    ' !auth registers as the profile's nick, waits for its own prefix, and messages the bot.
    Public Sub ExecuteAuthMessagesTheBot()
        Dim server As New IrcListener()
        ' The listener's port goes into the IRC profile, so auth connects to this local server.
        Start(GameLine("Game A", "/g/a"), Nothing, IRCLine("me", "pw", "127.0.0.1", CStr(server.Port), "Bot"))
        ' With no IRC profile selected, auth only shows a message.
        Equal("You must select a profile!", Drive(Sub() Forms.Form1.miAuth.PerformClick())(0))

        Forms.Form1.cbIRCProfiles.SelectedIndex = 1
        ' There is no Drive here, because auth is expected to finish without opening any window.
        Forms.Form1.miAuth.PerformClick()
        Equal("USER me 0 * :me", server.Sent("USER"))
        Equal("NICK me", server.Sent("NICK"))
        ' A single PRIVMSG carries !auth, the nick and the password to the bot.
        Equal("PRIVMSG Bot :!auth me pw", server.Sent("PRIVMSG"))
        Check(server.Sent("QUIT") IsNot Nothing, "auth quits")
    End Sub

End Class
