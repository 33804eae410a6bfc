''' <summary>
''' Refreshes the GSA list box on frmGSA with one entry per endpoint the GameSpy master server query
''' returns.
''' </summary>
Module mdlGSA
    Public Sub readGSA()
        ' Clearing first keeps repeated calls from stacking entries from earlier queries.
        frmGSA.lbGSA.Items.Clear()
        Dim spy As New GameSpy()
        ' Each endpoint is listed as "address:port".
        Dim servers As System.Net.IPEndPoint() = spy.GetRenegadeGSAMasterServerList()
        For Each server As System.Net.IPEndPoint In servers
            frmGSA.lbGSA.Items.Add(server.ToString)
        Next
    End Sub
End Module
