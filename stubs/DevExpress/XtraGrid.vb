' Stand-in for the DevExpress grid: a GridControl hosts a WinForms DataGridView, its GridView makes
' one DataGridView column a GridColumn, shows and edits the rows of the DataSource, and reports the
' focused row, leaving a row and double clicks. As DevExpress, it posts the edit of its current row
' when its window closes.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

    Public Class GridEmbeddedNavigator
        Public Property Name As String = ""
    End Class

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Private oMainView As BaseView
        Private oDataSource As Object

        Public ReadOnly Property Grid As DataGridView = New GrigliaDati
        Public ReadOnly Property EmbeddedNavigator As New GridEmbeddedNavigator
        Public ReadOnly Property ViewCollection As New List(Of BaseView)

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.AutoGenerateColumns = False
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.SelectionMode = DataGridViewSelectionMode.CellSelect
            Grid.MultiSelect = False
            Grid.RowHeadersWidth = 24
            Controls.Add(Grid)
        End Sub

        Public Property MainView As BaseView
            Get
                Return oMainView
            End Get
            Set(ByVal value As BaseView)
                oMainView = value
                If value IsNot Nothing Then value.GridControl = Me
            End Set
        End Property

        ''' <summary>The rows shown: a DataTable, a DataView or a BindingSource over one.</summary>
        Public Property DataSource As Object
            Get
                Return oDataSource
            End Get
            Set(ByVal value As Object)
                oDataSource = value
                If oMainView IsNot Nothing Then oMainView.BuildColumns()
                CType(Grid, GrigliaDati).Lega(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If oMainView IsNot Nothing Then oMainView.BuildColumns()
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            Dim f As Form = FindForm()
            If f Is Nothing Then Return
            RemoveHandler f.Closing, AddressOf Form_Closing
            AddHandler f.Closing, AddressOf Form_Closing
        End Sub

        ''' <summary>The window closes: the value being edited in a cell goes into its row, before the window's own closing handlers run.</summary>
        Private Sub Form_Closing(ByVal sender As Object, ByVal e As CancelEventArgs)
            Grid.EndEdit()
            CType(Grid, GrigliaDati).Gestore?.EndCurrentEdit()
        End Sub
    End Class

    ''' <summary>
    ''' The DataGridView of a GridControl. Mono raises no RowValidating when the current row changes,
    ''' and shows a new row of a DataView twice once that row is committed: this one raises
    ''' RigaInUscita before it leaves a row for another, and shows its rows again when it holds more
    ''' than its list. While the grid takes away the row of a deleted record, the list keeps the
    ''' position that the deletion gave it.
    ''' </summary>
    Friend Class GrigliaDati
        Inherits DataGridView

        Private bSpostamento As Boolean
        Private bRigheInPiu As Boolean
        Private nPosizioneTenuta As Integer = -1

        ''' <summary>Raised before the current row is left for another one; Cancel keeps the current row.</summary>
        Public Event RigaInUscita As CancelEventHandler

        ''' <summary>The list the rows show and its position; Nothing when the grid is not bound.</summary>
        Friend ReadOnly Property Gestore As CurrencyManager
            Get
                If DataSource Is Nothing OrElse BindingContext Is Nothing Then Return Nothing
                Return TryCast(BindingContext(DataSource, DataMember), CurrencyManager)
            End Get
        End Property

        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            Dim nRiga As Integer = CurrentCellAddress.Y
            ' A move that the list's position has not made yet: the grid's, by the operator or by code.
            If Not InCancellazione AndAlso nRiga >= 0 AndAlso rowIndex >= 0 AndAlso rowIndex <> nRiga AndAlso Gestore IsNot Nothing AndAlso Gestore.Position = nRiga Then
                If Not EndEdit() Then Return False
                Dim e As New CancelEventArgs
                RaiseEvent RigaInUscita(Me, e)
                If e.Cancel OrElse rowIndex >= RowCount Then Return False
            End If
            bSpostamento = True
            Try
                Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
            Finally
                bSpostamento = False
                If InCancellazione Then Posiziona(Gestore, nPosizioneTenuta)
                If bRigheInPiu Then MostraRighe()
            End Try
        End Function

        ''' <summary>
        ''' Shows the rows of value. Mono's CurrencyManager keeps its position when its list is reset or
        ''' replaced, past the end of a shorter list: as on .NET, it goes to the last row before the
        ''' grid shows the new rows, whatever row the grid stood on.
        ''' </summary>
        Friend Sub Lega(ByVal value As Object)
            Dim cm As CurrencyManager = If(value Is Nothing OrElse BindingContext Is Nothing, Nothing, TryCast(BindingContext(value), CurrencyManager))
            If cm IsNot Nothing AndAlso value IsNot DataSource Then
                RemoveHandler cm.ListChanged, AddressOf ListaLegata_ListChanged
                AddHandler cm.ListChanged, AddressOf ListaLegata_ListChanged
            End If
            DataSource = value
        End Sub

        Private Sub ListaLegata_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            Dim cm As CurrencyManager = CType(sender, CurrencyManager)
            If cm.Position >= cm.Count Then Posiziona(cm, cm.Count - 1)
            If e.ListChangedType = ListChangedType.ItemDeleted AndAlso cm Is Gestore Then nPosizioneTenuta = cm.Position
        End Sub

        ''' <summary>Puts the list on row nPosizione without telling its bound controls, which still show the rows before the change.</summary>
        Private Shared Sub Posiziona(ByVal cm As CurrencyManager, ByVal nPosizione As Integer)
            GetType(CurrencyManager).GetField("listposition", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(cm, nPosizione)
        End Sub

        ''' <summary>True while the grid takes away the row of a record deleted from its list.</summary>
        Friend ReadOnly Property InCancellazione As Boolean
            Get
                Return nPosizioneTenuta >= 0
            End Get
        End Property

        ''' <summary>Bound to a list: its changes come here after the grid has shown them.</summary>
        Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            If Gestore Is Nothing Then Return
            RemoveHandler Gestore.ListChanged, AddressOf Gestore_ListChanged
            AddHandler Gestore.ListChanged, AddressOf Gestore_ListChanged
        End Sub

        Private Sub Gestore_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If sender Is Gestore AndAlso InCancellazione Then
                nPosizioneTenuta = -1
                OnCurrentCellChanged(EventArgs.Empty)
            End If
            If sender IsNot Gestore OrElse e.ListChangedType <> ListChangedType.ItemAdded OrElse RowCount <= Gestore.Count Then Return
            bRigheInPiu = True
            If Not bSpostamento Then MostraRighe()
        End Sub

        Private Sub MostraRighe()
            bRigheInPiu = False
            Gestore.Refresh()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowEdit As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
    End Class

    Public Class GridColumn
        Inherits Component

        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property FilterMode As ColumnFilterMode
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public Property View As ColumnView

        ''' <summary>The DataGridView column that shows this column, once the view has built it.</summary>
        Public Property GridViewColumn As DataGridViewColumn

        ''' <summary>The DataGridView column to show this column with; a text column unless overridden.</summary>
        Public Overridable Function CreateGridViewColumn() As DataGridViewColumn
            Return New DataGridViewTextBoxColumn
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class RowAllowEventArgs
        Inherits EventArgs

        Public ReadOnly Property RowHandle As Integer
        Public Property Allow As Boolean

        Public Sub New(ByVal rowHandle As Integer, ByVal allow As Boolean)
            Me.RowHandle = rowHandle
            Me.Allow = allow
        End Sub
    End Class

    Public Delegate Sub RowAllowEventHandler(ByVal sender As Object, ByVal e As RowAllowEventArgs)

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer

        Public Sub New(ByVal prevFocusedRowHandle As Integer, ByVal focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Public Delegate Sub FocusedRowChangedEventHandler(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private oGridControl As GridControl

        Public Property Name As String = ""

        Public Property GridControl As GridControl
            Get
                Return oGridControl
            End Get
            Set(ByVal value As GridControl)
                If value Is oGridControl Then Return
                oGridControl = value
                If value IsNot Nothing Then OnGridControlSet(value.Grid)
            End Set
        End Property

        Protected Overridable Sub OnGridControlSet(ByVal grid As DataGridView)
        End Sub

        Friend Overridable Sub BuildColumns()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)

        Private ReadOnly oView As ColumnView

        Public Sub New(ByVal view As ColumnView)
            oView = view
        End Sub

        Public Overloads Sub AddRange(ByVal columns() As GridColumn)
            For Each c As GridColumn In columns
                c.View = oView
            Next
            MyBase.AddRange(columns)
        End Sub
    End Class

    Public Class ColumnView
        Inherits BaseView

        Private nFocusedRow As Integer = -1

        Public ReadOnly Property Columns As GridColumnCollection

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event BeforeLeaveRow As RowAllowEventHandler
        Public Event DoubleClick As EventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        ''' <summary>The grid's current row, -1 when it has none.</summary>
        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                If GridControl Is Nothing OrElse GridControl.Grid.CurrentCell Is Nothing Then Return -1
                Return GridControl.Grid.CurrentCell.RowIndex
            End Get
        End Property

        ''' <summary>True when the grid holds the keyboard focus.</summary>
        Public ReadOnly Property Focused As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.ContainsFocus
            End Get
        End Property

        ''' <summary>The value of the column's field in the focused row's record.</summary>
        Public Function GetFocusedRowCellValue(ByVal column As GridColumn) As Object
            Dim n As Integer = FocusedRowHandle
            If n < 0 Then Return Nothing
            Dim drv As System.Data.DataRowView = TryCast(GridControl.Grid.Rows(n).DataBoundItem, System.Data.DataRowView)
            If drv Is Nothing Then Return GridControl.Grid.Rows(n).Cells(column.GridViewColumn.Index).Value
            Return drv(column.FieldName)
        End Function

        Protected Overrides Sub OnGridControlSet(ByVal grid As DataGridView)
            AddHandler grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler CType(grid, GrigliaDati).RigaInUscita, AddressOf Grid_RigaInUscita
            AddHandler grid.CellDoubleClick, Sub(s, e) RaiseEvent DoubleClick(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Makes the DataGridView columns, in the order of VisibleIndex, from the visible columns.</summary>
        Friend Overrides Sub BuildColumns()
            If GridControl Is Nothing Then Return
            Dim grid As DataGridView = GridControl.Grid
            grid.Columns.Clear()
            Dim cols As New List(Of GridColumn)(Columns.FindAll(Function(c) c.Visible))
            cols.Sort(Function(a, b) a.VisibleIndex.CompareTo(b.VisibleIndex))
            For Each c As GridColumn In cols
                Dim gc As DataGridViewColumn = c.CreateGridViewColumn()
                gc.Name = c.Name
                gc.HeaderText = c.Caption
                gc.DataPropertyName = c.FieldName
                gc.ReadOnly = Not c.OptionsColumn.AllowEdit
                gc.SortMode = If(c.OptionsColumn.AllowSort = DefaultBoolean.False, DataGridViewColumnSortMode.NotSortable, DataGridViewColumnSortMode.Automatic)
                c.GridViewColumn = gc
                grid.Columns.Add(gc)
            Next
        End Sub

        ''' <summary>
        ''' The focused row changes; as in DevExpress, a list that has rows always has one focused, also
        ''' while the grid shows them again, and a deleted row's place goes to the next row of the list.
        ''' </summary>
        Private Sub Grid_CurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim n As Integer = FocusedRowHandle
            Dim g As GrigliaDati = CType(GridControl.Grid, GrigliaDati)
            If g.InCancellazione OrElse n = nFocusedRow OrElse (n < 0 AndAlso g.Gestore IsNot Nothing AndAlso g.Gestore.Count > 0) Then Return
            Dim nPrev As Integer = nFocusedRow
            nFocusedRow = n
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(nPrev, n))
        End Sub

        Private Sub Grid_RigaInUscita(ByVal sender As Object, ByVal e As CancelEventArgs)
            Dim ea As New RowAllowEventArgs(FocusedRowHandle, True)
            RaiseEvent BeforeLeaveRow(Me, ea)
            e.Cancel = Not ea.Allow
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Class GridViewAppearances
        Public ReadOnly Property FocusedCell As New AppearanceObject
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowRowSizing As Boolean
    End Class

    Public Class GridOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property EnterMoveNextColumn As Boolean
        Public Property UseTabKey As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedRow As Boolean = True
    End Class

    Public Class GridOptionsView
        Public Property ColumnAutoWidth As Boolean = True
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class GridView
        Inherits ColumnView

        Public Property ActiveFilterEnabled As Boolean = True
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property GroupPanelText As String = ""
        Public Property MinRowHeight As Integer
        Public Property RowHeight As Integer
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView
    End Class

End Namespace
