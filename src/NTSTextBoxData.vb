''' <summary>A date field, as dd/MM/yyyy.</summary>
Public Class NTSTextBoxData
    Inherits NTSTextBoxBase

    ''' <summary>
    ''' Range the check uses unless NTSSetParam sets another.
    ''' </summary>
    Public NTSMin As Date = New Date(1900, 1, 1)
    Public NTSMax As Date = New Date(2099, 12, 31)

    ''' <summary>The field's label, whether it may stay empty, its format and the range it must be in.</summary>
    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strEtichetta As String, ByVal bAccettaVuoto As Boolean, ByVal strFormat As String, ByVal dtMin As Date, ByVal dtMax As Date)
        ' Only label, empty rule and range are kept; parsing always uses dd/MM/yyyy.
        NTSEtichetta = strEtichetta
        NTSAccettaVuoto = bAccettaVuoto
        NTSMin = dtMin
        NTSMax = dtMax
    End Sub

    Public Overrides Function NTSControllaValore(ByRef strMsg As String) As Boolean
        ' Blank text skips the date test, leaving emptiness to the base check of NTSAccettaVuoto.
        If Text.Trim <> "" Then
            Dim d As Date
            ' Exact parse needs two-digit day and month, so 1/2/2024 fails, like 31/02/2024 or a
            ' date out of range.
            If Not Date.TryParseExact(Text.Trim, "dd/MM/yyyy", Nothing, Globalization.DateTimeStyles.None, d) OrElse d < NTSMin OrElse d > NTSMax Then
                strMsg = NTSTr("Il campo '|" & NTSEtichetta & "|' deve essere una data tra il |" & NTSMin.ToString("dd/MM/yyyy") & "| e il |" & NTSMax.ToString("dd/MM/yyyy") & "|.")
                Return False
            End If
        End If
        Return MyBase.NTSControllaValore(strMsg)
    End Function
End Class
