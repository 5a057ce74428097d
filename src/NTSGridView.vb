Imports DevExpress.XtraGrid.Views.Base

''' <summary>
''' The view of a grid over a BindingSource: new rows, saving, deleting and restoring the current
''' row, the checks of its required columns and the lookups of its columns.
''' </summary>
Public Class NTSGridView
    Inherits DevExpress.XtraGrid.Views.Grid.GridView

    Private oMenu As CLE__MENU
    Private bConsentiModifica As Boolean = True
    Public NTSAllowInsert As Boolean = True
    Public NTSAllowDelete As Boolean = True
    Public NTSMenuContext As ContextMenuStrip
    Public NTSEtichetta As String = ""

    ''' <summary>Raised when the grid leaves a row that has changes; Allow False keeps it on the row.</summary>
    Public Event NTSBeforeRowUpdate(ByVal sender As Object, ByVal e As RowAllowEventArgs)
    Public Event NTSFocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

    Public Sub New()
        AddHandler FocusedRowChanged, Sub(s, e) RaiseEvent NTSFocusedRowChanged(Me, e)
        AddHandler BeforeLeaveRow, Sub(s, e) If RigaModificata(Sorgente) Then RaiseEvent NTSBeforeRowUpdate(Me, e)
    End Sub

    Private ReadOnly Property Sorgente As BindingSource
        Get
            Return TryCast(GridControl?.DataSource, BindingSource)
        End Get
    End Property

    Public Overridable Property Enabled As Boolean
        Get
            Return GridControl Is Nothing OrElse GridControl.Enabled
        End Get
        Set(ByVal value As Boolean)
            If GridControl IsNot Nothing Then GridControl.Enabled = value
        End Set
    End Property

    Public Overridable Property NTSAllowUpdate As Boolean
        Get
            Return bConsentiModifica
        End Get
        Set(ByVal value As Boolean)
            bConsentiModifica = value
            If GridControl IsNot Nothing Then GridControl.Grid.ReadOnly = Not value
        End Set
    End Property

    Public Overridable Sub NTSSetParam(ByVal oMenu As CLE__MENU, ByVal strEtichetta As String)
        Me.oMenu = oMenu
        NTSEtichetta = strEtichetta
    End Sub

    ''' <summary>The record of the current row, Nothing when there is none.</summary>
    Public Overridable Function NTSGetCurrentDataRow() As DataRow
        Dim drv As DataRowView
        If Sorgente IsNot Nothing Then
            drv = TryCast(Sorgente.Current, DataRowView)
        Else
            drv = TryCast(GridControl?.Grid.CurrentRow?.DataBoundItem, DataRowView)
        End If
        Return drv?.Row
    End Function

    Private Shared Function RigaModificata(ByVal dc As BindingSource) As Boolean
        Dim drv As DataRowView = TryCast(dc?.Current, DataRowView)
        Return drv IsNot Nothing AndAlso (drv.IsNew OrElse drv.IsEdit OrElse drv.Row.RowState <> DataRowState.Unchanged)
    End Function

    ''' <summary>Adds a row and puts the grid on it.</summary>
    Public Overridable Function NTSNuovo(ByVal strColonna As String) As Boolean
        If Not NTSAllowInsert OrElse Sorgente Is Nothing Then Return False
        Sorgente.Position = Sorgente.IndexOf(Sorgente.AddNew())
        GridControl.Grid.Focus()
        Return True
    End Function

    ''' <summary>
    ''' Abort when the current row has no changes; otherwise Yes, or the operator's answer to saving
    ''' them (Yes, No or Cancel) unless bSenzaDomanda.
    ''' </summary>
    Public Overridable Function NTSSalvaRigaCorrente(ByVal dc As BindingSource, ByVal bModificato As Boolean, ByVal bSenzaDomanda As Boolean) As DialogResult
        If Not bModificato OrElse Not RigaModificata(dc) Then Return DialogResult.Abort
        If bSenzaDomanda Then Return DialogResult.Yes
        Return oMenu.App.MsgBoxInfoYesNoCancel_DefYes(oMenu.App.Tr(Me, 0, "Salvare le modifiche apportate alla riga?"))
    End Function

    ''' <summary>Deletes the current row, after asking when bChiedi; False when nothing was deleted.</summary>
    Public Overridable Function NTSDeleteRigaCorrente(ByVal dc As BindingSource, ByVal bChiedi As Boolean, ByVal oRiga As Object) As Boolean
        If Not NTSAllowDelete OrElse dc.Current Is Nothing Then Return False
        If bChiedi AndAlso oMenu.App.MsgBoxInfoYesNo_DefNo(oMenu.App.Tr(Me, 0, "Eliminare la riga corrente?")) <> DialogResult.Yes Then Return False
        dc.RemoveCurrent()
        Return True
    End Function

    ''' <summary>Drops the edit of the current row, after asking when bChiedi; False when the operator says no.</summary>
    Public Overridable Function NTSRipristinaRigaCorrenteBefore(ByVal dc As BindingSource, ByVal bChiedi As Boolean) As Boolean
        If bChiedi AndAlso oMenu.App.MsgBoxInfoYesNo_DefYes(oMenu.App.Tr(Me, 0, "Ripristinare le modifiche apportate alla riga?")) <> DialogResult.Yes Then Return False
        GridControl.Grid.CancelEdit()
        dc.CancelEdit()
        Return True
    End Function

    ''' <summary>Shows the rows again after they were restored.</summary>
    Public Overridable Sub NTSRipristinaRigaCorrenteAfter()
        Sorgente?.ResetBindings(False)
    End Sub

    ''' <summary>False, with the reason in strMsg, when a required column of the current row is empty.</summary>
    Public Overridable Function NTSControllaRigaCorrente(ByRef strMsg As String) As Boolean
        Dim dr As DataRow = NTSGetCurrentDataRow()
        If dr Is Nothing Then Return True
        For Each c As DevExpress.XtraGrid.Columns.GridColumn In Columns
            Dim col As NTSGridColumn = TryCast(c, NTSGridColumn)
            If col IsNot Nothing AndAlso col.NTSRichiesto AndAlso NTSCStr(dr(col.FieldName)).Trim = "" Then
                strMsg = oMenu.App.Tr(Me, 0, "Il campo '|" & col.NTSEtichetta & "|' è obbligatorio.")
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>The lookup of the current cell's column, when it has one and can be edited; the code picked goes into the cell.</summary>
    Public Overridable Sub NTSZoomColonnaCorrente(ByVal strDitta As String)
        Dim cell As DataGridViewCell = GridControl.Grid.CurrentCell
        Dim dr As DataRow = NTSGetCurrentDataRow()
        If cell Is Nothing OrElse dr Is Nothing Then Return
        Dim col As NTSGridColumn = TryCast(Columns.Find(Function(c) c.GridViewColumn Is cell.OwningColumn), NTSGridColumn)
        If col Is Nothing OrElse col.NTSZoom = "" OrElse Not col.Enabled Then Return
        NTSZOOM.strIn = NTSCStr(dr(col.FieldName))
        NTSZOOM.ZoomStrIn(col.NTSZoom, strDitta, New CLE__PATB)
        If NTSZOOM.strIn <> NTSCStr(dr(col.FieldName)) Then
            GridControl.Grid.CancelEdit()
            dr(col.FieldName) = NTSZOOM.strIn
            GridControl.Grid.Refresh()
        End If
    End Sub
End Class
