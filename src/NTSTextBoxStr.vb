''' <summary>A text field.</summary>
Public Class NTSTextBoxStr
    Inherits NTSTextBoxBase

    Public Overridable Property TextStr As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property

    ''' <summary>The field's label, its length (0 for no limit), whether it may stay empty, and its default.</summary>
    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strEtichetta As String, ByVal nMaxLen As Integer, Optional ByVal bAccettaVuoto As Boolean = True, Optional ByVal strDefault As String = Nothing)
        NTSEtichetta = strEtichetta
        Properties.MaxLength = nMaxLen
        NTSAccettaVuoto = bAccettaVuoto
        NTSDefault = strDefault
    End Sub
End Class
