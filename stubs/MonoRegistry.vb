' Stand-in for one member of Visual Basic's run-time library as it runs under Mono:
' My.Computer.Registry.GetValue. Mono's Registry.GetValue answers the default value for a key that
' does not exist, where .NET answers Nothing, and the settings dialog (frmConfig) takes that answer
' as "this game is installed". Here a missing key answers Nothing again; the members the program
' also calls, CurrentUser and SetValue, hand on to Microsoft.Win32.Registry. Every key the program
' names is under HKEY_CURRENT_USER. Compiled into the program by src/AsteriskAlpha.vbproj.
Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Registry As MonoRegistry
            Get
                Return New MonoRegistry()
            End Get
        End Property
    End Class

    Friend Class MonoRegistry
        Public ReadOnly Property CurrentUser As Microsoft.Win32.RegistryKey
            Get
                Return Microsoft.Win32.Registry.CurrentUser
            End Get
        End Property

        ' keyName is a full name such as HKEY_CURRENT_USER\SOFTWARE\Asterisk.
        Public Function GetValue(keyName As String, valueName As String, defaultValue As Object) As Object
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(keyName.Substring(keyName.IndexOf("\"c) + 1))
                If key Is Nothing Then Return Nothing
                Return key.GetValue(valueName, defaultValue)
            End Using
        End Function

        Public Sub SetValue(keyName As String, valueName As String, value As Object)
            Microsoft.Win32.Registry.SetValue(keyName, valueName, value)
        End Sub
    End Class

End Namespace
