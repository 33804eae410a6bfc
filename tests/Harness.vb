Imports System.Reflection

''' <summary>
''' Starts the launcher as the program does, on fresh data, and answers the windows it opens.
''' </summary>
Module Harness

    ''' <summary>
    ''' The program's default form instances (My.Forms).
    ''' </summary>
    Public ReadOnly Property Forms As My.MyProject.MyForms
        Get
            Return My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As My.MySettings
        Get
            Return My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Throws away every window, the loaded lists and the saved settings, writes the given data
    ''' files into filesPath and opens the main window through its default instance.
    ''' </summary>
    Public Sub Start(Optional gamesText As String = Nothing, Optional profilesText As String = Nothing, Optional ircText As String = Nothing, Optional settingsUp As Action = Nothing)
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.frmAbout = Nothing
        Forms.frmAddGame = Nothing
        Forms.frmConfig = Nothing
        Forms.frmGSA = Nothing
        Forms.frmNewIRCProfile = Nothing
        Forms.frmNewProfile = Nothing
        Forms.frmReport = Nothing
        Games = Nothing
        Profiles = Nothing
        IRCprofiles = Nothing
        Themes = Nothing
        Settings.Reset()
        If settingsUp IsNot Nothing Then settingsUp()

        If Directory.Exists(filesPath) Then Directory.Delete(filesPath, True)
        If gamesText IsNot Nothing OrElse profilesText IsNot Nothing OrElse ircText IsNot Nothing Then
            Directory.CreateDirectory(filesPath)
            If gamesText IsNot Nothing Then File.WriteAllText(gamesFile, gamesText)
            If profilesText IsNot Nothing Then File.WriteAllText(profilesFile, profilesText)
            If ircText IsNot Nothing Then File.WriteAllText(IRCFile, ircText)
        End If

        Forms.Form1.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The restart of the program: settings saved as on exit, the main window and the profile dialog
    ''' thrown away, the settings read back from disk and the main window opened again on the same data.
    ''' </summary>
    Public Sub Restart()
        Settings.Save()
        Forms.Form1 = Nothing
        Forms.frmNewProfile = Nothing
        Games = Nothing
        Profiles = Nothing
        IRCprofiles = Nothing
        Settings.Reload()
        Forms.Form1.Show()
        Application.DoEvents()
    End Sub

    Public ReadOnly Property StubsPath As String
        Get
            Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        End Get
    End Property

    ''' <summary>
    ''' Copies the game stand-in and the wwconfig.exe stand-in into a fresh folder under HOME and
    ''' returns the game's path; each appends to a log beside it.
    ''' </summary>
    Public Function GameStandIn() As String
        Dim folder As String = Path.Combine(filesPath & "-stubs", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name As String In {"game", "wwconfig.exe"}
            File.Copy(Path.Combine(StubsPath, name), Path.Combine(folder, name))
            Process.Start("chmod", "+x """ & Path.Combine(folder, name) & """").WaitForExit()
        Next
        Return Path.Combine(folder, "game")
    End Function

    ''' <summary>
    ''' The lines a stand-in logged beside program, waiting up to five seconds for count of them.
    ''' </summary>
    Public Function LogOf(program As String, Optional count As Integer = 1, Optional log As String = "game.log") As String()
        Dim file As String = Path.Combine(Path.GetDirectoryName(program), log)
        WaitFor(Function() IO.File.Exists(file) AndAlso IO.File.ReadAllLines(file).Length >= count, 5)
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    Public Sub WaitFor(condition As Func(Of Boolean), seconds As Integer)
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until condition() OrElse clock.Elapsed.TotalSeconds > seconds
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    Public Function GameLine(title As String, path As String) As String
        Return "==========================================" & vbNewLine & "GAMETITLE=" & title & vbNewLine & "PATH=" & path & vbNewLine
    End Function

    Public Function ProfileLine(game As String, server As String, nick As String, ip As String, port As String, Optional irc As String = "None", Optional pass As String = "", Optional commands As String = "") As String
        Return "==========================================" & vbNewLine & "PROFILENAME=" & game & " - " & server & vbNewLine & "NICK=" & nick & vbNewLine &
            "PASS=" & pass & vbNewLine & "GAMETITLE=" & game & vbNewLine & "IP=" & ip & vbNewLine & "PORT=" & port & vbNewLine &
            "COMMANDS=" & commands & vbNewLine & "IRCPROFILE=" & irc & vbNewLine & "SERVERNAME=" & server & vbNewLine
    End Function

    Public Function IRCLine(nick As String, pass As String, server As String, port As String, bot As String) As String
        Return "==========================================" & vbNewLine & "NICK=" & nick & vbNewLine & "PASS=" & pass & vbNewLine &
            "SERVER=" & server & vbNewLine & "PORT=" & port & vbNewLine & "BOTNAME=" & bot & vbNewLine
    End Function

    ''' <summary>
    ''' Raises a control's Click event, as a mouse click does; the picture-box buttons have no
    ''' PerformClick.
    ''' </summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Types into a field that has the focus, as a user does, so the handlers that look at the
    ''' focus see it.
    ''' </summary>
    Public Sub Type(field As Control, text As String)
        field.Focus()
        field.Text = text
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Picks an entry in a list that has the focus, as a user does.
    ''' </summary>
    Public Sub Pick(box As ComboBox, index As Integer)
        box.Focus()
        box.SelectedIndex = index
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs action while a WinForms timer answers each window that it opens, newest first: each
    ''' step gets one window (a dialog or a message box) and must close it. A window with no step
    ''' left is closed. Returns the text of each window: a message box's message, a dialog's title.
    ''' </summary>
    Public Function Drive(action As Action, ParamArray steps() As Action(Of Form)) As List(Of String)
        Dim said As New List(Of String)
        Dim pending As New Queue(Of Action(Of Form))(steps)
        Dim handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not handled.Contains(f))
                                   If top Is Nothing Then Exit Sub
                                   handled.Add(top)
                                   Dim message As FieldInfo = top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   said.Add(If(message Is Nothing, top.Text, CStr(message.GetValue(top))))
                                   ' The step runs after this tick returns, so the timer keeps ticking for any
                                   ' window the step opens in turn.
                                   Dim stepTaken As Action(Of Form) = If(pending.Count > 0, pending.Dequeue(), Sub(f) f.Close())
                                   top.BeginInvoke(stepTaken, top)
                               End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
        End Try
        Return said
    End Function

    ''' <summary>
    ''' Raises a control's DoubleClick event, and the Enter key's KeyPress, as a user does.
    ''' </summary>
    Public Sub DoubleClick(control As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Sub PressEnter(field As Control)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(field, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>
    ''' A step that fills the game dialog and saves; Save's state is recorded after each field.
    ''' </summary>
    Public Function FillGame(title As String, path As String, Optional saveEnabled As List(Of Boolean) = Nothing) As Action(Of Form)
        Return Sub(f)
                   Dim dialog As frmAddGame = CType(f, frmAddGame)
                   dialog.txtTitle.Text = title
                   saveEnabled?.Add(dialog.btnSave.Enabled)
                   dialog.txtPath.Text = path
                   saveEnabled?.Add(dialog.btnSave.Enabled)
                   dialog.btnSave.PerformClick()
                   If f.Visible Then f.Close()
               End Sub
    End Function

    ''' <summary>
    ''' A step that saves the profile dialog under a server name; Save's state is recorded before
    ''' and after the name is typed.
    ''' </summary>
    Public Function SaveAs(server As String, Optional saveEnabled As List(Of Boolean) = Nothing) As Action(Of Form)
        Return Sub(f)
                   Forms.frmNewProfile.txtServerName.Text = ""
                   saveEnabled?.Add(Forms.frmNewProfile.btnSave.Enabled)
                   Forms.frmNewProfile.txtServerName.Text = server
                   saveEnabled?.Add(Forms.frmNewProfile.btnSave.Enabled)
                   Forms.frmNewProfile.btnSave.PerformClick()
                   If f.Visible Then f.Close()
               End Sub
    End Function

    ''' <summary>
    ''' A step that answers Mono's file dialog: the file name typed into its name box, then Open.
    ''' </summary>
    Public Function PickFile(file As String) As Action(Of Form)
        Return Sub(f)
                   Dim all As New List(Of Control)
                   Dim pending As New Queue(Of Control)({f})
                   Do While pending.Count > 0
                       For Each child As Control In pending.Dequeue().Controls
                           all.Add(child)
                           pending.Enqueue(child)
                       Next
                   Loop
                   all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   all.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
               End Sub
    End Function

    Public ReadOnly Yes As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Yes
    Public ReadOnly No As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.No

    Public Sub Check(condition As Boolean, what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    Public Sub Equal(expected As Object, actual As Object, Optional what As String = "")
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & " expected <" & Convert.ToString(expected) & "> but was <" & Convert.ToString(actual) & ">")
    End Sub

    ''' <summary>
    ''' A data file's lines joined with "|".
    ''' </summary>
    Public Function Lines(file As String) As String
        Return String.Join("|", IO.File.ReadAllLines(file))
    End Function

    Public Function Items(box As ComboBox) As String
        Return String.Join("|", box.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
    End Function

End Module
