' The shared base of the stand-ins for the modules of the suite that this program opens by name and
' does not hold: a plain window that shows what it was handed (its program, title, company,
' parameter string and the values of the call parameters), and a DataTable handed in ctlPar1 as an
' editable grid, whose rows are added and deleted with its own buttons (Mono's DataGridView adds
' and drops its new row unreliably).
Imports System.Reflection

Public Class NTSModulo
    Inherits FRM__CHIL

    Public oCallParams As CLE__CLDP
    Public ReadOnly txtDati As New TextBox
    Public ReadOnly grDati As New DataGridView
    Public ReadOnly cmdChiudi As New Button
    Public ReadOnly cmdNuovaRiga As New Button
    Public ReadOnly cmdEliminaRiga As New Button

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
        grDati.AllowUserToAddRows = False
        grDati.AllowUserToDeleteRows = False
        grDati.Visible = oCallParams IsNot Nothing AndAlso TypeOf oCallParams.ctlPar1 Is DataTable
        If grDati.Visible Then grDati.DataSource = oCallParams.ctlPar1
        Dim pnlRighe As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .AutoSize = True, .Visible = grDati.Visible}
        cmdNuovaRiga.Text = "&Nuova riga"
        cmdNuovaRiga.AutoSize = True
        AddHandler cmdNuovaRiga.Click, AddressOf NuovaRiga
        cmdEliminaRiga.Text = "&Elimina riga"
        cmdEliminaRiga.AutoSize = True
        AddHandler cmdEliminaRiga.Click, AddressOf EliminaRiga
        pnlRighe.Controls.AddRange(New Control() {cmdNuovaRiga, cmdEliminaRiga})
        cmdChiudi.Text = "&Chiudi"
        cmdChiudi.Dock = DockStyle.Bottom
        AddHandler cmdChiudi.Click, Sub(s, e) Close()
        Controls.AddRange(New Control() {grDati, pnlRighe, txtDati, cmdChiudi})
        Return True
    End Function

    Private ReadOnly Property Righe As CurrencyManager
        Get
            Return CType(grDati.BindingContext(grDati.DataSource), CurrencyManager)
        End Get
    End Property

    ''' <summary>Adds one row to the table and puts the grid on it.</summary>
    Private Sub NuovaRiga(ByVal sender As Object, ByVal e As EventArgs)
        grDati.EndEdit()
        Righe.EndCurrentEdit()
        Dim dt As DataTable = CType(grDati.DataSource, DataTable)
        dt.Rows.Add(dt.NewRow())
        grDati.CurrentCell = grDati.Rows(grDati.Rows.Count - 1).Cells(0)
        grDati.Focus()
    End Sub

    ''' <summary>Deletes the grid's current row from the table.</summary>
    Private Sub EliminaRiga(ByVal sender As Object, ByVal e As EventArgs)
        If Righe.Position < 0 Then Return
        grDati.EndEdit()
        Righe.EndCurrentEdit()
        Righe.RemoveAt(Righe.Position)
        grDati.Focus()
    End Sub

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
