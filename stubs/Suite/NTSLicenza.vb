' Stand-in for the licence of the suite: it always refuses, granting no module to any company.
' Nothing can set it.
Public NotInheritable Class NTSLicenza
    Private Sub New()
    End Sub

    Public Shared Function ModuliDitta(ByVal strDitta As String) As Integer
        Return 0
    End Function

    Public Shared Function ModuliExtDitta(ByVal strDitta As String) As Integer
        Return 0
    End Function
End Class
