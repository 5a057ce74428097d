''' <summary>Call parameters that one window hands to another, and that the called window hands back.</summary>
Public Class CLE__CLDP
    Public Ditta As String = ""
    Public strNomProg As String = ""
    Public strParam As String = ""
    Public strPar1 As String = ""
    Public strPar3 As String = ""
    Public dPar1 As Double = 0
    Public dPar2 As Double = 0
    Public dPar3 As Double = 0
    Public bAddNew As Boolean = False
    Public bPar1 As Boolean = False
    Public bPar2 As Boolean = False
    Public bPar3 As Boolean = False
    Public bPar4 As Boolean = False
    Public bPar5 As Boolean = False
    Public ctlPar1 As Object = Nothing
    Public ctlPar2 As Object = Nothing
End Class
