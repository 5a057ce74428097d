''' <summary>Parameters of a lookup: strTipo restricts the rows of a table that has a type column.</summary>
Public Class CLE__PATB
    Public strTipo As String = ""
End Class
