''' <summary>
''' The posts panel: how many posts of the social table SOCPOST belong to the record whose keys are
''' the columns and values of the one-row DataTable that NTSSetParam is handed in ctlPar1.
''' </summary>
Public Class NTSXXCOLL
    Inherits UserControl

    Public strNomeCampo As String = ""
    Public nPost As Integer = 0
    Protected ReadOnly lbConta As New Label

    Public Sub New()
        lbConta.Dock = DockStyle.Fill
        lbConta.TextAlign = ContentAlignment.MiddleCenter
        lbConta.BorderStyle = BorderStyle.FixedSingle
        Controls.Add(lbConta)
    End Sub

    ''' <summary>Counts the posts of the record in oParam.ctlPar1 and shows the panel; strTitolo heads the count.</summary>
    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strTitolo As String, ByVal strNomProg As String, ByVal oParam As CLE__CLDP)
        Dim dtChiavi As DataTable = CType(oParam.ctlPar1, DataTable)
        Dim parti As New List(Of String)
        Dim valori As New List(Of Object)
        For Each c As DataColumn In dtChiavi.Columns
            parti.Add("CAST(" & c.ColumnName & " AS varchar) = @p" & valori.Count)
            valori.Add(NTSCStr(dtChiavi.Rows(0)(c)))
        Next
        nPost = NTSCInt(oMenu.oCleComm.Leggi("SELECT COUNT(*) FROM socpost WHERE " & String.Join(" AND ", parti), valori.ToArray).Rows(0)(0))
        lbConta.Text = If(strTitolo = "", "Post", strTitolo) & ": " & nPost
        Visible = True
    End Sub
End Class
