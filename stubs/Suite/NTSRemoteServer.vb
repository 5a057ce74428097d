' Stand-in for the remote entity server of the suite: there is none, so entities run in process.
Public Class NTSRemoteServer
    ''' <summary>False: no library runs on a remote server.</summary>
    Public Shared Function Trova(ByVal strNomeBN As String, ByRef strServer As String, ByRef strPort As String) As Boolean
        strServer = ""
        strPort = ""
        Return False
    End Function
End Class
