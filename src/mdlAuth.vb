' Keeps a list of IRC login profiles in memory, shows it in the IRC profile lists of Form1 and
' frmNewProfile, and stores it in a key=value text file. It also uses a chosen profile to log in
' to an IRC server and send an auth message to a bot. Index 0 of IRCprofiles is the "None" entry
' from createNoneProfile, so an array index equals the position in both combo boxes. For that
' reason loading runs createNoneProfile first and saving skips index 0. deleteCheck asks the user
' before deleteProfile removes the selected entry and rewrites the file.
Imports System.IO

Module mdlAuth
    ''' <summary>
    ''' The profile file in the user's Documents folder: saveIRCProfiles and createIRCProfilesFile
    ''' write it, and loadIRCprofiles reads it.
    ''' </summary>
    Public IRCFile As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D-Asterisk\IRCprofiles.ein")
    Public IRCprofiles() As IRCprofile
    ''' <summary>
    ''' Every field is kept as text, and port is converted to a number only in auth.
    ''' </summary>
    Public Structure IRCprofile
        Public nick As String, pass As String, server As String, port As String, botName As String
        ''' <summary>
        ''' Builds the label shown in the combo boxes. For botName "B", server "S", port "6667" and
        ''' nick "N" it gives "B@S:6667 as N". deleteCheck compares this label with
        ''' Profile.IRCProfile, so changing the format breaks that match for stored profiles.
        ''' </summary>
        Public Function out() As String
            out = Me.botName & "@" & Me.server & ":" & Me.port & " as " & Me.nick
        End Function
    End Structure
    ''' <summary>
    ''' A NICK line starts a new profile and later keys fill it in. All the text after the first "="
    ''' is kept as the value.
    ''' </summary>
    Public Sub loadIRCprofiles()
        If Directory.Exists(filesPath) Then
            If File.Exists(IRCFile) Then
                ' Puts "None" at index 0 before any profile from the file, so the first NICK lands
                ' at index 1, which is combo position 1.
                createNoneProfile()
                Dim sr As StreamReader = New StreamReader(IRCFile)
                ' i is the index of the profile being filled. Keys that come before any NICK line
                ' go to the None entry at index 0.
                Dim i As Integer = 0
                Do Until sr.EndOfStream
                    Dim arr() As String = sr.ReadLine.Split({"="c}, 2)
                    ' Keys match whatever their case, and lines whose first part is no known key
                    ' are skipped.
                    Select Case arr(0).ToUpper
                        Case "NICK"
                            ' Grows the array by one slot and keeps the earlier entries, so i
                            ' stays equal to IRCprofiles.Length - 1. Two NICK blocks give a length
                            ' of 3, with profiles at indices 1 and 2.
                            ReDim Preserve IRCprofiles(IRCprofiles.Length)
                            i += 1
                            IRCprofiles(i).nick = arr(1)
                        Case "PASS"
                            IRCprofiles(i).pass = arr(1)
                        Case "SERVER"
                            IRCprofiles(i).server = arr(1)
                        Case "PORT"
                            IRCprofiles(i).port = arr(1)
                        Case "BOTNAME"
                            IRCprofiles(i).botName = arr(1)
                    End Select
                Loop
                ReDim Preserve IRCprofiles(i)
                sr.Close()
                ' Starts at 1 because None is already in both lists.
                For x = 1 To i
                    Form1.cbIRCProfiles.Items.Add(IRCprofiles(x).out)
                    frmNewProfile.cbIRCProfiles.Items.Add(IRCprofiles(x).out)
                Next
            Else
                ' No file yet: createIRCProfilesFile adds the None entry here as well and creates
                ' an empty file.
                createIRCProfilesFile()
            End If
        Else
            createFileDir()
            createIRCProfilesFile()
        End If
    End Sub
    Public Sub saveIRCProfiles()
        If Not File.Exists(IRCFile) Then
            If Not Directory.Exists(filesPath) Then
                createFileDir()
            End If
            ' The StreamWriter below creates the file. "None" is already in place from loading or
            ' the purge, so createIRCProfilesFile would add it again and drop the new profile.
        End If
        Dim sw As StreamWriter = New StreamWriter(IRCFile)
        ' Starts at 1 so the None entry is not written; each load adds it again.
        For x = 1 To IRCprofiles.Length - 1
            ' On load this separator's first part is empty, matches no key and is ignored.
            sw.WriteLine("==========================================")
            sw.WriteLine("NICK=" & IRCprofiles(x).nick)
            sw.WriteLine("PASS=" & IRCprofiles(x).pass)
            sw.WriteLine("SERVER=" & IRCprofiles(x).server)
            sw.WriteLine("PORT=" & IRCprofiles(x).port)
            sw.WriteLine("BOTNAME=" & IRCprofiles(x).botName)
        Next
        sw.Close()
    End Sub
    Public Sub createNoneProfile()
        ' Creates or shrinks the array to the single slot at index 0 for None, keeping an element
        ' that is already there.
        ReDim Preserve IRCprofiles(0)
        Form1.cbIRCProfiles.Items.Add("None")
        frmNewProfile.cbIRCProfiles.Items.Add("None")
    End Sub
    Public Sub createIRCProfilesFile()
        createNoneProfile()
        ' 0 is the None position.
        My.Settings.lastIRC = 0
        File.Create(IRCFile).Close()
    End Sub
    Public Sub deleteProfile()
        If IRCprofiles IsNot Nothing AndAlso IRCprofiles.Length > 0 Then
            Dim remaining() As IRCprofile = Nothing
            Dim remainingCount As Integer = 0
            ' The new array is one entry shorter. With 4 entries and index 2 selected, it receives
            ' entries 0, 1 and 3 at positions 0, 1 and 2.
            ReDim Preserve remaining(IRCprofiles.Length - 2)
            For x = 0 To IRCprofiles.Length - 1
                If x <> Form1.cbIRCProfiles.SelectedIndex Then
                    remaining(remainingCount) = IRCprofiles(x)
                    remainingCount += 1
                End If
            Next
            IRCprofiles = remaining
            ' Both removals use Form1's SelectedIndex. frmNewProfile's list is changed first
            ' because removing the selected item from Form1's list can change that index.
            frmNewProfile.cbIRCProfiles.Items.RemoveAt(Form1.cbIRCProfiles.SelectedIndex)
            Form1.cbIRCProfiles.Items.RemoveAt(Form1.cbIRCProfiles.SelectedIndex)
            ' Selects None again and stores it as the last IRC profile before the file is
            ' rewritten without the removed entry.
            Form1.cbIRCProfiles.SelectedIndex = 0
            My.Settings.lastIRC = 0
            saveIRCProfiles()
        End If
    End Sub
    Public Sub deleteCheck()
        Dim isUsed As Boolean = False
        ' Setting x to its last value ends the loop at the first match. A match means a game
        ' profile stores this IRC label in its IRCProfile field.
        For x = 0 To Profiles.Length - 1
            If Profiles(x).IRCProfile = Form1.cbIRCProfiles.Text Then
                isUsed = True
                x = Profiles.Length - 1
            End If
        Next
        ' Both branches call deleteProfile when the answer is Yes; only the warning text differs.
        If Not isUsed Then
            If MsgBox("You are about to remove an IRC profile. All associated information will be lost." & vbNewLine & _
                  vbNewLine & "Do you want to continue?", MsgBoxStyle.YesNo, "Delete IRC Profile") = MsgBoxResult.Yes Then
                deleteProfile()
            End If
        Else
            If MsgBox("This IRC profile is in use by one or more profiles. Removing it will likely cause the program to malfunction." & vbNewLine & _
               vbNewLine & "Do you want to continue?", MsgBoxStyle.YesNo, "IRC Profile in use") = MsgBoxResult.Yes Then
                deleteProfile()
            End If
        End If
    End Sub
    Public Sub auth()
        ' The combo position equals the array index. launchGame calls auth only when this index is
        ' above 0, that is, not None.
        Dim profileIndex As Integer = Form1.cbIRCProfiles.SelectedIndex
        Dim sMessage As String
        Dim irc As New Net.Sockets.TcpClient()
        ' CInt throws if the port is not a whole number, and launchGame's outer Catch shows that
        ' message.
        irc.Connect(IRCprofiles(profileIndex).server, CInt(IRCprofiles(profileIndex).port))
        Dim Reader As TextReader = New StreamReader(irc.GetStream())
        Dim Writer As TextWriter = New StreamWriter(irc.GetStream())
        ' Registers with the IRC USER and NICK commands, using the nick as both the user name and
        ' the nickname.
        Writer.Write("USER " & IRCprofiles(profileIndex).nick & " 0 * :" & IRCprofiles(profileIndex).nick & vbNewLine _
                    & "NICK " & IRCprofiles(profileIndex).nick & vbNewLine)
        Writer.Flush()
        ' Reads lines until the client reports it is not connected or ReadLine returns Nothing at
        ' the end of the stream.
        Do
            If Not irc.Connected Then Exit Do
            sMessage = Reader.ReadLine()
            If sMessage Is Nothing Then Exit Do
            ' Answers a server PING with a PONG carrying the same token, which keeps the
            ' connection open.
            If sMessage.StartsWith("PING ") Then
                Writer.WriteLine(sMessage.Replace("PING", "PONG"))
                Writer.Flush()
            End If
            ' USER sent the nick as the user name, so a line whose prefix starts with :nick!nick
            ' comes from this client's own identity. This triggers the auth message.
            If sMessage.StartsWith(":" & IRCprofiles(profileIndex).nick & "!" & IRCprofiles(profileIndex).nick) Then
                ' Sends "!auth nick pass" as a private message to the bot named in the profile,
                ' then quits.
                Writer.WriteLine("PRIVMSG " & IRCprofiles(profileIndex).botName & " :!auth " & IRCprofiles(profileIndex).nick & " " & IRCprofiles(profileIndex).pass)
                Writer.WriteLine("QUIT :Quitting from Asterisk")
                Writer.Flush()
                wait(15000)
                irc.Close()
            End If
        Loop
        irc.Close()
    End Sub
End Module
