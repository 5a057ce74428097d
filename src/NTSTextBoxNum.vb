''' <summary>A number field; for a code, 0 is empty.</summary>
Public Class NTSTextBoxNum
    Inherits NTSTextBoxBase

    Public NTSFormat As String = "0"
    Public NTSMin As Decimal = 0
    ''' <summary>
    ''' Default range 0 to 999999999: negative numbers fail the check unless NTSSetParam lowers
    ''' NTSMin.
    ''' </summary>
    Public NTSMax As Decimal = 999999999

    Public Sub New()
        TextAlign = HorizontalAlignment.Right
    End Sub

    Public Overridable Property TextInt As Integer
        Get
            Return NTSCInt(Text)
        End Get
        Set(ByVal value As Integer)
            ' Plain ToString, unlike TextDec, which applies NTSFormat.
            Text = value.ToString
        End Set
    End Property

    Public Overridable Property TextDec As Decimal
        Get
            ' Text that is not numeric reads as 0 rather than failing.
            Return If(IsNumeric(Text), CDec(Text), 0D)
        End Get
        Set(ByVal value As Decimal)
            ' With NTSFormat "0.00", 3.5 shows as 3.50.
            Text = value.ToString(NTSFormat)
        End Set
    End Property

    ''' <summary>The field's label, its format, the range it must be in, and its default.</summary>
    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strEtichetta As String, ByVal strFormat As String, Optional ByVal dMin As Decimal = 0, Optional ByVal dMax As Decimal = 999999999, Optional ByVal oDefault As Object = Nothing)
        NTSEtichetta = strEtichetta
        NTSFormat = strFormat
        NTSMin = dMin
        NTSMax = dMax
        NTSDefault = oDefault
    End Sub

    Protected Overrides Function NTSVuoto() As Boolean
        ' Zero counts as empty, so a field with NTSAccettaVuoto False rejects 0 as well as blank.
        Return TextDec = 0
    End Function

    Public Overrides Function NTSControllaValore(ByRef strMsg As String) As Boolean
        ' Must run before the range test, since non-numeric text reads as 0 and could pass it.
        If Text.Trim <> "" AndAlso Not IsNumeric(Text) Then
            strMsg = NTSTr("Il campo '|" & NTSEtichetta & "|' deve essere un numero.")
            Return False
        End If
        ' Blank reads as 0, so with NTSMin 1 an empty field fails here with the range message.
        If TextDec < NTSMin OrElse TextDec > NTSMax Then
            strMsg = NTSTr("Il campo '|" & NTSEtichetta & "|' deve essere compreso tra |" & NTSMin & "| e |" & NTSMax & "|.")
            Return False
        End If
        Return MyBase.NTSControllaValore(strMsg)
    End Function
End Class
