Partial Class FRMCRACCL
  Inherits FRM__CHIL

  'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Richiesto da Progettazione Windows Form
  Private components As System.ComponentModel.IContainer

  Public Overridable Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMCRACCL))
    Me.NtsBarManager1 = New SytaVan.NTSBarManager
    Me.tlbMain = New SytaVan.NTSBar
    Me.tlbNuovo = New SytaVan.NTSBarButtonItem
    Me.tlbSalva = New SytaVan.NTSBarButtonItem
    Me.tlbRipristina = New SytaVan.NTSBarButtonItem
    Me.tlbCancella = New SytaVan.NTSBarButtonItem
    Me.tlbZoom = New SytaVan.NTSBarButtonItem
    Me.tlbGuida = New SytaVan.NTSBarButtonItem
    Me.tlbEsci = New SytaVan.NTSBarButtonItem
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
    Me.grAccl = New SytaVan.NTSGrid
    Me.grvAccl = New SytaVan.NTSGridView
    Me.opcr_opnome = New SytaVan.NTSGridColumn
    Me.opcr_crmvis = New SytaVan.NTSGridColumn
    Me.opcr_crmmod = New SytaVan.NTSGridColumn
    CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grAccl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grvAccl, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'frmPopup
    '
    Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
    Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.frmPopup.Appearance.Options.UseBackColor = True
    Me.frmPopup.Appearance.Options.UseImage = True
    '
    'NtsBarManager1
    '
    Me.NtsBarManager1.AllowCustomization = False
    Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
    Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
    Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
    Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
    Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
    Me.NtsBarManager1.Form = Me
    Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbSalva, Me.tlbRipristina, Me.tlbCancella, Me.tlbZoom, Me.tlbGuida, Me.tlbEsci})
    Me.NtsBarManager1.MaxItemId = 7
    '
    'tlbMain
    '
    Me.tlbMain.BarName = "tlbMain"
    Me.tlbMain.DockCol = 0
    Me.tlbMain.DockRow = 0
    Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
    Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
    Me.tlbMain.OptionsBar.AllowQuickCustomization = False
    Me.tlbMain.OptionsBar.DisableClose = True
    Me.tlbMain.OptionsBar.DrawDragBorder = False
    Me.tlbMain.OptionsBar.UseWholeRow = True
    Me.tlbMain.Text = "tlbMain"
    '
    'tlbNuovo
    '
    Me.tlbNuovo.Caption = "Nuovo"
    Me.tlbNuovo.Glyph = CType(resources.GetObject("tlbNuovo.Glyph"), System.Drawing.Image)
    Me.tlbNuovo.Id = 0
    Me.tlbNuovo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
    Me.tlbNuovo.Name = "tlbNuovo"
    Me.tlbNuovo.Visible = True
    '
    'tlbSalva
    '
    Me.tlbSalva.Caption = "Salva"
    Me.tlbSalva.Glyph = CType(resources.GetObject("tlbSalva.Glyph"), System.Drawing.Image)
    Me.tlbSalva.Id = 1
    Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
    Me.tlbSalva.Name = "tlbSalva"
    Me.tlbSalva.Visible = True
    '
    'tlbRipristina
    '
    Me.tlbRipristina.Caption = "Ripristina"
    Me.tlbRipristina.Glyph = CType(resources.GetObject("tlbRipristina.Glyph"), System.Drawing.Image)
    Me.tlbRipristina.Id = 2
    Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
    Me.tlbRipristina.Name = "tlbRipristina"
    Me.tlbRipristina.Visible = True
    '
    'tlbCancella
    '
    Me.tlbCancella.Caption = "Cancella"
    Me.tlbCancella.Glyph = CType(resources.GetObject("tlbCancella.Glyph"), System.Drawing.Image)
    Me.tlbCancella.Id = 3
    Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
    Me.tlbCancella.Name = "tlbCancella"
    Me.tlbCancella.Visible = True
    '
    'tlbZoom
    '
    Me.tlbZoom.Caption = "Zoom"
    Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"), System.Drawing.Image)
    Me.tlbZoom.Id = 4
    Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
    Me.tlbZoom.Name = "tlbZoom"
    Me.tlbZoom.Visible = True
    '
    'tlbGuida
    '
    Me.tlbGuida.Caption = "Guida"
    Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
    Me.tlbGuida.Id = 5
    Me.tlbGuida.Name = "tlbGuida"
    Me.tlbGuida.Visible = True
    '
    'tlbEsci
    '
    Me.tlbEsci.Caption = "Esci"
    Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
    Me.tlbEsci.Id = 6
    Me.tlbEsci.Name = "tlbEsci"
    Me.tlbEsci.Visible = True
    '
    'grAccl
    '
    Me.grAccl.Dock = System.Windows.Forms.DockStyle.Fill
    Me.grAccl.EmbeddedNavigator.Name = ""
    Me.grAccl.Location = New System.Drawing.Point(0, 30)
    Me.grAccl.MainView = Me.grvAccl
    Me.grAccl.Name = "grAccl"
    Me.grAccl.Size = New System.Drawing.Size(590, 250)
    Me.grAccl.TabIndex = 4
    Me.grAccl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvAccl})
    '
    'grvAccl
    '
    Me.grvAccl.ActiveFilterEnabled = False
    Me.grvAccl.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.opcr_opnome, Me.opcr_crmvis, Me.opcr_crmmod})
    Me.grvAccl.Enabled = True
    Me.grvAccl.GridControl = Me.grAccl
    Me.grvAccl.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
    Me.grvAccl.Name = "grvAccl"
    Me.grvAccl.NTSAllowDelete = True
    Me.grvAccl.NTSAllowInsert = True
    Me.grvAccl.NTSAllowUpdate = True
    Me.grvAccl.NTSMenuContext = Nothing
    Me.grvAccl.OptionsCustomization.AllowRowSizing = True
    Me.grvAccl.OptionsNavigation.EnterMoveNextColumn = True
    Me.grvAccl.OptionsNavigation.UseTabKey = False
    Me.grvAccl.OptionsSelection.EnableAppearanceFocusedRow = False
    Me.grvAccl.OptionsView.ColumnAutoWidth = False
    Me.grvAccl.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
    Me.grvAccl.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
    Me.grvAccl.OptionsView.ShowGroupPanel = False
    Me.grvAccl.RowHeight = 14
    '
    'opcr_opnome
    '
    Me.opcr_opnome.AppearanceCell.Options.UseBackColor = True
    Me.opcr_opnome.AppearanceCell.Options.UseTextOptions = True
    Me.opcr_opnome.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.opcr_opnome.Caption = "Operatore"
    Me.opcr_opnome.Enabled = True
    Me.opcr_opnome.FieldName = "opcr_opnome"
    Me.opcr_opnome.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.opcr_opnome.Name = "opcr_opnome"
    Me.opcr_opnome.NTSRepositoryComboBox = Nothing
    Me.opcr_opnome.NTSRepositoryItemCheck = Nothing
    Me.opcr_opnome.NTSRepositoryItemMemo = Nothing
    Me.opcr_opnome.NTSRepositoryItemText = Nothing
    Me.opcr_opnome.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
    Me.opcr_opnome.OptionsFilter.AllowFilter = False
    Me.opcr_opnome.Visible = True
    Me.opcr_opnome.VisibleIndex = 0
    '
    'opcr_crmvis
    '
    Me.opcr_crmvis.AppearanceCell.Options.UseBackColor = True
    Me.opcr_crmvis.AppearanceCell.Options.UseTextOptions = True
    Me.opcr_crmvis.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.opcr_crmvis.Caption = "Visibilità"
    Me.opcr_crmvis.Enabled = True
    Me.opcr_crmvis.FieldName = "opcr_crmvis"
    Me.opcr_crmvis.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.opcr_crmvis.Name = "opcr_crmvis"
    Me.opcr_crmvis.NTSRepositoryComboBox = Nothing
    Me.opcr_crmvis.NTSRepositoryItemCheck = Nothing
    Me.opcr_crmvis.NTSRepositoryItemMemo = Nothing
    Me.opcr_crmvis.NTSRepositoryItemText = Nothing
    Me.opcr_crmvis.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
    Me.opcr_crmvis.OptionsFilter.AllowFilter = False
    Me.opcr_crmvis.Visible = True
    Me.opcr_crmvis.VisibleIndex = 1
    '
    'opcr_crmmod
    '
    Me.opcr_crmmod.AppearanceCell.Options.UseBackColor = True
    Me.opcr_crmmod.AppearanceCell.Options.UseTextOptions = True
    Me.opcr_crmmod.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
    Me.opcr_crmmod.Caption = "Modifica"
    Me.opcr_crmmod.Enabled = True
    Me.opcr_crmmod.FieldName = "opcr_crmmod"
    Me.opcr_crmmod.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.opcr_crmmod.Name = "opcr_crmmod"
    Me.opcr_crmmod.NTSRepositoryComboBox = Nothing
    Me.opcr_crmmod.NTSRepositoryItemCheck = Nothing
    Me.opcr_crmmod.NTSRepositoryItemMemo = Nothing
    Me.opcr_crmmod.NTSRepositoryItemText = Nothing
    Me.opcr_crmmod.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
    Me.opcr_crmmod.OptionsFilter.AllowFilter = False
    Me.opcr_crmmod.Visible = True
    Me.opcr_crmmod.VisibleIndex = 2
    '
    'FRMCRACCL
    '
    Me.ClientSize = New System.Drawing.Size(590, 280)
    Me.Controls.Add(Me.grAccl)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.Name = "FRMCRACCL"
    Me.Text = "OPERATORI ASSOCIATI AL LEAD"
    CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grAccl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grvAccl, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

  Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
  Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
  Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
  Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
  Public WithEvents tlbNuovo As NTSBarButtonItem
  Public WithEvents tlbSalva As NTSBarButtonItem
  Public WithEvents NtsBarManager1 As NTSBarManager
  Public WithEvents tlbMain As NTSBar
  Public WithEvents tlbRipristina As NTSBarButtonItem
  Public WithEvents tlbCancella As NTSBarButtonItem
  Public WithEvents tlbZoom As NTSBarButtonItem
  Public WithEvents tlbGuida As NTSBarButtonItem
  Public WithEvents tlbEsci As NTSBarButtonItem
  Public WithEvents grAccl As SytaVan.NTSGrid
  Public WithEvents grvAccl As SytaVan.NTSGridView
  Public WithEvents GridColumn10 As SytaVan.NTSGridColumn
  Public WithEvents GridColumn11 As SytaVan.NTSGridColumn
  Public WithEvents GridColumn12 As SytaVan.NTSGridColumn
  Public WithEvents opcr_opnome As SytaVan.NTSGridColumn
  Public WithEvents opcr_crmvis As SytaVan.NTSGridColumn
  Public WithEvents opcr_crmmod As SytaVan.NTSGridColumn
End Class
