' The shared base of the stand-ins for the modules of the suite that this program opens by name and
' does not hold: a plain window that shows what it was handed (its program, title, company,
' parameter string and the values of the call parameters), and a DataTable handed in ctlPar1 as an
' editable grid.
Imports System.Reflection

Public Class NTSModulo
    Inherits FRM__CHIL

    Public oCallParams As CLE__CLDP
    Public ReadOnly txtDati As New TextBox
    Public ReadOnly grDati As New DataGridView
    Public ReadOnly cmdChiudi As New Button

    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param
        DittaCorrente = Ditta
        Text = Me.GetType.Name
        ClientSize = New Size(560, 380)
        txtDati.Multiline = True
        txtDati.ReadOnly = True
        txtDati.ScrollBars = ScrollBars.Vertical
        txtDati.Dock = DockStyle.Top
        txtDati.Height = 150
        grDati.Dock = DockStyle.Fill
        grDati.Visible = oCallParams IsNot Nothing AndAlso TypeOf oCallParams.ctlPar1 Is DataTable
        If grDati.Visible Then grDati.DataSource = oCallParams.ctlPar1
        cmdChiudi.Text = "&Chiudi"
        cmdChiudi.Dock = DockStyle.Bottom
        AddHandler cmdChiudi.Click, Sub(s, e) Close()
        Controls.AddRange(New Control() {grDati, txtDati, cmdChiudi})
        Return True
    End Function

    ''' <summary>Shows what the window was handed, once its title is set.</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim righe As New List(Of String) From {"Programma: " & Me.GetType.Name, "Titolo: " & Text, "Ditta: " & DittaCorrente}
        If oCallParams IsNot Nothing Then
            For Each f As FieldInfo In GetType(CLE__CLDP).GetFields()
                righe.Add(f.Name & ": " & NTSCStr(f.GetValue(oCallParams)))
            Next
        End If
        txtDati.Lines = righe.ToArray
        MyBase.OnLoad(e)
    End Sub
End Class
