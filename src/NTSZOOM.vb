''' <summary>
''' The lookup window: the codes and descriptions of a lookup table (see CLE__COMM.InfoTabella), to
''' pick one. ZoomStrIn leaves the code picked in strIn, and strIn as it was when the lookup is
''' cancelled.
''' </summary>
Public Class NTSZOOM
    Inherits Form

    Public Shared strIn As String = ""
    Public Shared oCleComm As CLE__COMM

    Public ReadOnly grZoom As New DataGridView
    Public ReadOnly cmdOk As New Button
    Public ReadOnly cmdAnnulla As New Button

    Public Sub New()
        Text = "Zoom"
        ClientSize = New Size(460, 320)
        StartPosition = FormStartPosition.CenterParent
        grZoom.SetBounds(8, 8, 444, 270)
        grZoom.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        grZoom.ReadOnly = True
        grZoom.AllowUserToAddRows = False
        grZoom.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        grZoom.MultiSelect = False
        cmdOk.Text = "&Conferma"
        cmdOk.SetBounds(276, 286, 84, 26)
        cmdOk.DialogResult = DialogResult.OK
        cmdAnnulla.Text = "&Annulla"
        cmdAnnulla.SetBounds(368, 286, 84, 26)
        cmdAnnulla.DialogResult = DialogResult.Cancel
        cmdOk.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        cmdAnnulla.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        AcceptButton = cmdOk
        CancelButton = cmdAnnulla
        Controls.AddRange(New Control() {grZoom, cmdOk, cmdAnnulla})
        AddHandler grZoom.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then DialogResult = DialogResult.OK
    End Sub

    ''' <summary>Enter picks the current row, also when the grid has the focus.</summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        If keyData <> Keys.Enter Then Return MyBase.ProcessCmdKey(msg, keyData)
        DialogResult = DialogResult.OK
        Return True
    End Function

    ''' <summary>Shows the lookup strZoom of the company strDitta, restricted to the type oParam.strTipo where the table has one.</summary>
    Public Shared Sub ZoomStrIn(ByVal strZoom As String, ByVal strDitta As String, ByVal oParam As CLE__PATB)
        Dim info() As String = CLE__COMM.InfoTabella(strZoom)
        Dim strSQL As String = "SELECT " & info(3) & " AS codice, " & info(4) & " AS descrizione FROM " & info(2) & " WHERE codditt = @p0"
        Dim dt As DataTable
        If info(5) <> "" AndAlso oParam IsNot Nothing AndAlso oParam.strTipo <> "" Then
            dt = oCleComm.Leggi(strSQL & " AND " & info(5) & " = @p1 ORDER BY 1", strDitta, oParam.strTipo)
        Else
            dt = oCleComm.Leggi(strSQL & " ORDER BY 1", strDitta)
        End If
        Using wnd As New NTSZOOM
            wnd.Text = "Zoom " & info(2)
            wnd.grZoom.DataSource = dt
            For Each r As DataGridViewRow In wnd.grZoom.Rows
                If NTSCStr(r.Cells(0).Value) = strIn Then wnd.grZoom.CurrentCell = r.Cells(0)
            Next
            If wnd.ShowDialog() = DialogResult.OK AndAlso wnd.grZoom.CurrentRow IsNot Nothing Then strIn = NTSCStr(wnd.grZoom.CurrentRow.Cells(0).Value)
        End Using
    End Sub
End Class
