''' <summary>
''' What the text fields share: the column they are bound to (NTSDbField), their label, whether they
''' may stay empty, their lookup, their default, and the check of their value.
''' </summary>
Public Class NTSTextBoxBase
    Inherits DevExpress.XtraEditors.ButtonEdit

    Public NTSDbField As String = ""
    Public NTSForzaVisZoom As Boolean = False
    Public NTSOldValue As String = ""
    Public NTSEtichetta As String = ""
    Public NTSAccettaVuoto As Boolean = True
    ''' <summary>The lookup of the field's table, empty for none.</summary>
    Public NTSZoom As String = ""
    Public NTSDefault As Object = Nothing

    ''' <summary>The text of the field; setting it writes the value to the bound record too.</summary>
    Public Overridable Property NTSTextDB As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
            CType(FindForm(), FRM__CHIL).NTSScriviCampo(Me, value)
        End Set
    End Property

    ''' <summary>A field holding a code of the lookup table nTabe.</summary>
    Public Overridable Sub NTSSetParamTabe(ByVal oMenu As CLE__MENU, ByVal strEtichetta As String, ByVal nTabe As Integer, Optional ByVal bAccettaVuoto As Boolean = True)
        NTSEtichetta = strEtichetta
        NTSAccettaVuoto = bAccettaVuoto
        NTSZoom = CLE__COMM.InfoTabella(nTabe.ToString)(1)
    End Sub

    Protected Overridable Function NTSVuoto() As Boolean
        Return Text.Trim = ""
    End Function

    ''' <summary>A message of the field's checks, in the operator's language of the application of its window.</summary>
    Protected Function NTSTr(ByVal strText As String) As String
        Return CType(FindForm(), FRM__CHIL).oApp.Tr(Me, 0, strText)
    End Function

    ''' <summary>False, with the reason in strMsg, when the value breaks the field's rules.</summary>
    Public Overridable Function NTSControllaValore(ByRef strMsg As String) As Boolean
        If Not NTSAccettaVuoto AndAlso NTSVuoto() Then
            strMsg = NTSTr("Il campo '|" & NTSEtichetta & "|' è obbligatorio.")
            Return False
        End If
        If Properties.MaxLength > 0 AndAlso Text.Length > Properties.MaxLength Then
            strMsg = NTSTr("Il campo '|" & NTSEtichetta & "|' accetta al massimo |" & Properties.MaxLength & "| caratteri.")
            Return False
        End If
        Return True
    End Function

    ''' <summary>Puts the field's default into it, when it has one (and, with bSoloVuoto, when the field is empty).</summary>
    Public Overridable Sub NTSApplicaDefault(ByVal bSoloVuoto As Boolean)
        If NTSDefault Is Nothing OrElse (bSoloVuoto AndAlso Not NTSVuoto()) Then Return
        NTSTextDB = NTSCStr(NTSDefault)
    End Sub
End Class
