''' <summary>A drop-down list of values; with NTSDbField it shows and sets a column of the record.</summary>
Public Class NTSComboBox
    Inherits DevExpress.XtraEditors.ComboBoxEdit

    Public NTSDbField As String = ""
    Public NTSEtichetta As String = ""
    Public NTSDefault As String = Nothing

    ''' <summary>The list's label and the value a new record takes.</summary>
    Public Overridable Sub NTSSetParam(ByVal strEtichetta As String, Optional ByVal strDefault As String = Nothing)
        NTSEtichetta = strEtichetta
        NTSDefault = strDefault
    End Sub

    ''' <summary>Selects the default, when there is one (and, with bSoloVuoto, when nothing is selected), into the bound record too.</summary>
    Public Overridable Sub NTSApplicaDefault(ByVal bSoloVuoto As Boolean)
        If NTSDefault Is Nothing OrElse (bSoloVuoto AndAlso SelectedIndex >= 0) Then Return
        SelectedValue = NTSDefault
        CType(FindForm(), FRM__CHIL).NTSScriviCampo(Me, NTSDefault)
    End Sub
End Class
