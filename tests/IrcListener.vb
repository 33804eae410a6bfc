''' <summary>
''' A one-client IRC server on 127.0.0.1 held by a test: it answers the client's NICK with a
''' JOIN line, as a server that joins new users to a channel does, and keeps every line the
''' client sends.
''' </summary>
Public Class IrcListener
    Private ReadOnly listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
    Public ReadOnly Lines As New List(Of String)

    Public Sub New()
        listener.Start()
        Dim serve As New Threading.Thread(AddressOf ServeOne) With {.IsBackground = True}
        serve.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        End Get
    End Property

    Private Sub ServeOne()
        Using client As Net.Sockets.TcpClient = listener.AcceptTcpClient()
            Dim reader As New StreamReader(client.GetStream())
            Dim writer As New StreamWriter(client.GetStream())
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                SyncLock Lines
                    Lines.Add(line)
                End SyncLock
                If line.StartsWith("NICK ") Then
                    Dim nick As String = line.Substring(5)
                    writer.Write(":" & nick & "!" & nick & "@127.0.0.1 JOIN :#lobby" & vbCrLf)
                    writer.Flush()
                End If
                If line.StartsWith("QUIT") Then Exit Do
            Loop
        End Using
        listener.Stop()
    End Sub

    Public Function Sent(prefix As String) As String
        SyncLock Lines
            Return Lines.FirstOrDefault(Function(l) l.StartsWith(prefix))
        End SyncLock
    End Function
End Class
