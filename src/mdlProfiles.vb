' Keeps the list of connection profiles in memory, in Form1's profile list and in a key=value
' file. Each profile ties a game title, a server address and port, a nick and pass, commands and
' an IRC profile label. loadProfiles rebuilds the array from the file, saveProfiles rewrites the
' whole file from the array, and deleteProfile removes Form1's selected profile and then saves.
' Array index and combo position count from 0, and My.Settings.lastProfile uses -1 for no
' selection.
Imports System.IO

Module mdlProfiles
    Public Profiles() As Profile
    Public profilesFile As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "W3D-Asterisk\profiles.ein")

    Public Structure Profile
        ''' <summary>
        ''' IRCProfile holds a label made by IRCprofile.out and gameTitle holds a game's title; the
        ''' deleteCheck routines of the other modules match profiles by these two texts. profileName
        ''' is rebuilt on each save.
        ''' </summary>
        Public profileName, nick, pass, gameTitle, ip, port, commands As String, IRCProfile As String, serverName As String
    End Structure

    Public Sub createProfilesFile()
        ' -1 means no profile is selected.
        My.Settings.lastProfile = -1
        ' On a first run the list starts empty, so Profiles.Length can be read before the first
        ' save. A list that already holds a new profile, as after a purge, is kept for saveProfiles.
        If Profiles Is Nothing Then ReDim Profiles(-1)
        File.Create(profilesFile).Close()
    End Sub
    Public Sub loadProfiles()
        If Directory.Exists(filesPath) Then
            If File.Exists(profilesFile) Then
                ' Starts from an empty array so the first PROFILENAME lands at index 0. An empty
                ' file leaves Profiles empty and i at -1.
                ReDim Preserve Profiles(-1)
                Dim sr As StreamReader = New StreamReader(profilesFile)
                Dim i As Integer = -1
                Do Until sr.EndOfStream
                    Dim arr() As String = sr.ReadLine.Split({"="c}, 2)
                    Select Case arr(0).ToUpper
                        Case "PROFILENAME"
                            ' A PROFILENAME line opens a new profile at the next index, and the
                            ' lines after it fill that entry until the next PROFILENAME.
                            ReDim Preserve Profiles(Profiles.Length)
                            i += 1
                            Profiles(i).profileName = arr(1)
                        Case "NICK"
                            Profiles(i).nick = arr(1)
                        Case "PASS"
                            ' "PASS=" gives two parts with an empty value, and a value containing "="
                            ' stays whole in the second part. The same holds for COMMANDS.
                            If arr.Length = 2 AndAlso arr(1) IsNot Nothing Then
                                Profiles(i).pass = arr(1)
                            Else
                                Profiles(i).pass = String.Empty
                            End If
                        Case "GAMETITLE"
                            Profiles(i).gameTitle = arr(1)
                        Case "IP"
                            Profiles(i).ip = arr(1)
                        Case "PORT"
                            Profiles(i).port = arr(1)
                        Case "COMMANDS"
                            If arr.Length = 2 AndAlso arr(1) IsNot Nothing Then
                                Profiles(i).commands = arr(1)
                            Else
                                Profiles(i).commands = String.Empty
                            End If
                        Case "IRCPROFILE"
                            Profiles(i).IRCProfile = arr(1)
                        Case "SERVERNAME"
                            Profiles(i).serverName = arr(1)
                    End Select
                Loop
                ReDim Preserve Profiles(i)
                sr.Close()
                ' Only Form1's list shows profiles.
                For x = 0 To i
                    Form1.cbProfile.Items.Add(Profiles(x).profileName)
                Next
            Else
                createProfilesFile()
            End If
        Else
            createFileDir()
            createProfilesFile()
        End If
    End Sub

    Public Sub saveProfiles()
        If Not File.Exists(profilesFile) Then
            If Not Directory.Exists(filesPath) Then
                createFileDir()
            End If
            ' Creating the file resets lastProfile to -1 but keeps the array, which the writer
            ' below then saves.
            createProfilesFile()
        End If
        Dim sw As StreamWriter = New StreamWriter(profilesFile)
        For x = 0 To Profiles.Length - 1
            ' The name is derived before writing: gameTitle "G" and serverName "S" give "G - S". A
            ' name read from the file is therefore replaced on every save.
            Profiles(x).profileName = Profiles(x).gameTitle & " - " & Profiles(x).serverName
            sw.WriteLine("==========================================")
            sw.WriteLine("PROFILENAME=" & Profiles(x).profileName)
            sw.WriteLine("NICK=" & Profiles(x).nick)
            sw.WriteLine("PASS=" & Profiles(x).pass)
            sw.WriteLine("GAMETITLE=" & Profiles(x).gameTitle)
            sw.WriteLine("IP=" & Profiles(x).ip)
            sw.WriteLine("PORT=" & Profiles(x).port)
            sw.WriteLine("COMMANDS=" & Profiles(x).commands)
            sw.WriteLine("IRCPROFILE=" & Profiles(x).IRCProfile)
            sw.WriteLine("SERVERNAME=" & Profiles(x).serverName)
        Next
        sw.Close()
    End Sub
    Public Sub deleteProfile()
        If Profiles IsNot Nothing AndAlso Profiles.Length > 0 Then
            Dim remaining() As Profile = Nothing
            Dim remainingCount As Integer = 0
            ' One entry shorter than Profiles. Every entry except Form1's selected index is copied
            ' in order.
            ReDim Preserve remaining(Profiles.Length - 2)
            For x = 0 To Profiles.Length - 1
                If x <> Form1.cbProfile.SelectedIndex Then
                    remaining(remainingCount) = Profiles(x)
                    remainingCount += 1
                End If
            Next
            Profiles = remaining
            Form1.cbProfile.Items.RemoveAt(Form1.cbProfile.SelectedIndex)
            ' If profiles remain, the first is selected. Otherwise lastProfile becomes -1 and
            ' clearFields runs. The shortened list is saved in both cases.
            If Form1.cbProfile.Items.Count > 0 Then
                Form1.cbProfile.SelectedIndex = 0
            Else
                My.Settings.lastProfile = -1
                clearFields()
            End If
            saveProfiles()
        End If
    End Sub
End Module
