''' <summary>A label; with NTSDbField it shows a column of the record.</summary>
Public Class NTSLabel
    Inherits Label

    Public NTSDbField As String = ""
    Public Tooltip As String = ""
End Class
