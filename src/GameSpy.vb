''' <summary>
''' Asks a GameSpy master server for the list of game servers, in the master protocol's plain
''' (enctype 0) list form. The master's host name and port are the application settings
''' gsaMasterServer and gsaMasterPort.
''' </summary>
Public Class GameSpy

    ' The game's name and secret key as the master server knows them.
    Private Const gameName As String = "ccrenegade"
    Private Const secretKey As String = "tY1S8q"

    ''' <summary>
    ''' Each 6-byte record of the answer (4 bytes IPv4 address, 2 bytes port, high byte first) becomes
    ''' one endpoint, in the order the master sent them.
    ''' </summary>
    Public Function GetRenegadeGSAMasterServerList() As System.Net.IPEndPoint()
        Dim master As New Net.Sockets.TcpClient()
        master.Connect(My.Settings.gsaMasterServer, My.Settings.gsaMasterPort)
        master.ReceiveTimeout = 10000
        Dim stream As Net.Sockets.NetworkStream = master.GetStream()

        ' The master opens with \basic\\secure\ and a 6-character challenge.
        Dim greeting As String = String.Empty
        Do Until greeting.Contains("\secure\") AndAlso greeting.Length >= greeting.IndexOf("\secure\") + 14
            greeting &= ChrW(readByte(stream))
        Loop
        Dim challenge As String = greeting.Substring(greeting.IndexOf("\secure\") + 8, 6)

        Dim request() As Byte = Text.Encoding.ASCII.GetBytes("\gamename\" & gameName & "\enctype\0\validate\" & validate(challenge) & "\final\" _
                                                             & "\list\cmp\gamename\" & gameName & "\final\")
        stream.Write(request, 0, request.Length)

        ' An address or port byte may itself be a backslash, so only a trailing \final\ ends the list.
        Dim reply As New List(Of Byte)
        Do Until reply.Count >= 7 AndAlso Text.Encoding.ASCII.GetString(reply.ToArray(), reply.Count - 7, 7) = "\final\"
            reply.Add(readByte(stream))
        Loop
        master.Close()

        Dim servers((reply.Count - 7) \ 6 - 1) As System.Net.IPEndPoint
        For i As Integer = 0 To servers.Length - 1
            Dim address As New System.Net.IPAddress(reply.GetRange(i * 6, 4).ToArray())
            servers(i) = New System.Net.IPEndPoint(address, reply(i * 6 + 4) * 256 + reply(i * 6 + 5))
        Next
        Return servers
    End Function

    Private Function readByte(stream As Net.Sockets.NetworkStream) As Byte
        Dim b As Integer = stream.ReadByte()
        If b = -1 Then Throw New IO.EndOfStreamException("The master server closed the connection before \final\.")
        Return CByte(b)
    End Function

    ''' <summary>
    ''' The protocol's answer to a challenge: the challenge enciphered with the game's secret key,
    ''' then written in base64 (6 bytes give 8 characters).
    ''' </summary>
    Private Function validate(challenge As String) As String
        Dim key() As Byte = Text.Encoding.ASCII.GetBytes(secretKey)
        Dim data() As Byte = Text.Encoding.ASCII.GetBytes(challenge)
        Dim state(255) As Integer
        For i As Integer = 0 To 255
            state(i) = i
        Next
        ' The key schedule shuffles the table once with the key bytes.
        Dim x As Integer = 0
        Dim y As Integer = 0
        For i As Integer = 0 To 255
            y = (key(x) + state(i) + y) Mod 256
            x = (x + 1) Mod key.Length
            swap(state, i, y)
        Next
        ' Each challenge byte moves the first index, so the stream depends on the challenge itself.
        x = 0
        y = 0
        For i As Integer = 0 To data.Length - 1
            x = (x + data(i) + 1) Mod 256
            y = (state(x) + y) Mod 256
            swap(state, x, y)
            data(i) = data(i) Xor CByte(state((state(x) + state(y)) Mod 256))
        Next
        Return Convert.ToBase64String(data)
    End Function

    Private Sub swap(state() As Integer, a As Integer, b As Integer)
        Dim t As Integer = state(a)
        state(a) = state(b)
        state(b) = t
    End Sub

End Class
