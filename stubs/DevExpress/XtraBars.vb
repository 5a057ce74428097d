' Stand-in for the DevExpress bar manager: each bar is shown as a WinForms ToolStrip in its dock
' control, sub items as drop-down menus; an item raises ItemClick when clicked and when its
' shortcut key is pressed on the form, leaving the focus where it was.
Imports System.ComponentModel

Namespace DevExpress.XtraBars

    ''' <summary>
    ''' The numbered lines are all in stub files, so this comment has no content and can be ignored.
    ''' </summary>
    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Class BarShortcut
        Public ReadOnly Property Key As Keys

        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As BarItem

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem, Optional ByVal beginGroup As Boolean = False)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class BarItem
        Inherits Component

        Private ReadOnly oLinks As New List(Of ToolStripItem)
        Private strCaption As String = ""
        Private bEnabled As Boolean = True
        Private bVisible As Boolean = True
        Private oGlyph As Image

        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property ItemShortcut As BarShortcut
        ''' <summary>
        ''' PaintStyle is stored but never passed to the links, which show caption and glyph as
        ''' WinForms does, while DevExpress uses it to choose what a link shows.
        ''' </summary>
        Public Property PaintStyle As BarItemPaintStyle

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return strCaption
            End Get
            Set(ByVal value As String)
                strCaption = value
                For Each t As ToolStripItem In oLinks
                    t.Text = value
                Next
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return bEnabled
            End Get
            Set(ByVal value As Boolean)
                bEnabled = value
                For Each t As ToolStripItem In oLinks
                    t.Enabled = value
                Next
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return bVisible
            End Get
            Set(ByVal value As Boolean)
                bVisible = value
                For Each t As ToolStripItem In oLinks
                    t.Visible = value
                Next
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return oGlyph
            End Get
            Set(ByVal value As Image)
                oGlyph = value
                For Each t As ToolStripItem In oLinks
                    t.Image = value
                Next
            End Set
        End Property

        ''' <summary>Raises ItemClick, as a click or the shortcut key does, when the item is enabled.</summary>
        Public Sub PerformClick()
            If bEnabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Function CreateLink(ByVal bInMenu As Boolean) As ToolStripItem
            Dim t As ToolStripItem = NewToolStripItem(bInMenu)
            t.Text = strCaption
            t.Image = oGlyph
            t.Enabled = bEnabled
            t.Visible = bVisible
            t.Name = Name
            t.Tag = Me
            AddHandler t.Click, Sub(s, e)
                                    If Not TypeOf Me Is BarSubItem Then ChiudiMenu(t)
                                    RipristinaFuoco(t)
                                    PerformClick()
                                End Sub
            oLinks.Add(t)
            Return t
        End Function

        ''' <summary>As in DevExpress, an item chosen closes every menu and list it was chosen from, the toolbar's overflow list too.</summary>
        Private Shared Sub ChiudiMenu(ByVal t As ToolStripItem)
            Dim ts As ToolStrip = t.GetCurrentParent()
            While TypeOf ts Is ToolStripDropDown
                CType(ts, ToolStripDropDown).Close(ToolStripDropDownCloseReason.ItemClicked)
                ts = CType(ts, ToolStripDropDown).OwnerItem?.GetCurrentParent()
            End While
        End Sub

        ''' <summary>
        ''' DevExpress bar items and their menus take no focus, while a WinForms menu may: the control
        ''' of the window that had the focus before the toolbar was used gets it back.
        ''' </summary>
        Private Shared Sub RipristinaFuoco(ByVal t As ToolStripItem)
            Dim ts As ToolStrip = t.Owner
            While TypeOf ts Is ToolStripDropDown AndAlso CType(ts, ToolStripDropDown).OwnerItem IsNot Nothing
                ts = CType(ts, ToolStripDropDown).OwnerItem.Owner
            End While
            Dim c As Control = ts?.FindForm()
            While TypeOf c Is ContainerControl AndAlso CType(c, ContainerControl).ActiveControl IsNot Nothing
                c = CType(c, ContainerControl).ActiveControl
            End While
            If c IsNot Nothing AndAlso Not c.Focused Then c.Focus()
        End Sub

        Protected Overridable Function NewToolStripItem(ByVal bInMenu As Boolean) As ToolStripItem
            If bInMenu Then Return New ToolStripMenuItem
            Return New ToolStripButton
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarSubItem
        Inherits BarItem

        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)

        Protected Overrides Function NewToolStripItem(ByVal bInMenu As Boolean) As ToolStripItem
            Dim t As ToolStripDropDownItem
            If bInMenu Then t = New ToolStripMenuItem Else t = New ToolStripDropDownButton
            For Each l As LinkPersistInfo In LinksPersistInfo
                If l.BeginGroup Then t.DropDownItems.Add(New ToolStripSeparator)
                t.DropDownItems.Add(l.Item.CreateLink(True))
            Next
            Return t
        End Function
    End Class

    ''' <summary>
    ''' None of these options is read, so the toolbars have no customization menu or drag border
    ''' whatever they hold, unlike DevExpress, which applies them.
    ''' </summary>
    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean
        Public Property DisableClose As Boolean
        Public Property DrawDragBorder As Boolean
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Inherits Component

        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New BarOptions
        Public ReadOnly Property ToolStrip As New ToolStrip

        Friend Sub BuildToolStrip()
            ToolStrip.GripStyle = ToolStripGripStyle.Hidden
            ToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
            ToolStrip.Name = BarName
            For Each l As LinkPersistInfo In LinksPersistInfo
                If l.BeginGroup Then ToolStrip.Items.Add(New ToolStripSeparator)
                ToolStrip.Items.Add(l.Item.CreateLink(False))
            Next
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Panel
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private oForm As Control

        Public Property AllowCustomization As Boolean
        Public Property MaxItemId As Integer
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)

        Public Property Form As Control
            Get
                Return oForm
            End Get
            Set(ByVal value As Control)
                oForm = value
                If TypeOf value Is Form Then CType(value, Form).KeyPreview = True
                AddHandler value.KeyDown, AddressOf Form_KeyDown
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Docks the dock controls top, bottom, left and right, in the order they were added, and fills them with the bars.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Each dock control's side comes from its place in DockControls, first to fourth, not
            ' from its own Dock, and a fifth or later one is left as it is; in DevExpress each
            ' keeps the Dock the designer gave it.
            Dim docks() As DockStyle = {DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right}
            Dim places() As BarDockStyle = {BarDockStyle.Top, BarDockStyle.Bottom, BarDockStyle.Left, BarDockStyle.Right}
            For i As Integer = 0 To Math.Min(DockControls.Count, 4) - 1
                Dim dc As BarDockControl = DockControls(i)
                dc.Dock = docks(i)
                dc.Size = New Size(0, 0)
                For Each b As Bar In Bars
                    ' Only bars docked Top, Bottom, Left or Right are shown, in list order with
                    ' DockRow and DockCol unread; DevExpress floats a bar docked None and puts a
                    ' Standalone one in a standalone dock control.
                    If b.DockStyle <> places(i) OrElse b.ToolStrip.Parent IsNot Nothing Then Continue For
                    b.BuildToolStrip()
                    dc.Controls.Add(b.ToolStrip)
                    If i < 2 Then dc.Height += b.ToolStrip.PreferredSize.Height Else dc.Width += b.ToolStrip.PreferredSize.Width
                Next
            Next
        End Sub

        ''' <summary>An item is reached by its shortcut when it and every sub item that holds it are enabled.</summary>
        Private Function IsAvailable(ByVal item As BarItem) As Boolean
            If Not item.Enabled Then Return False
            For Each s As BarItem In Items
                If TypeOf s Is BarSubItem AndAlso Not s Is item AndAlso CType(s, BarSubItem).LinksPersistInfo.Exists(Function(l) l.Item Is item) Then
                    If Not IsAvailable(s) Then Return False
                End If
            Next
            Return True
        End Function

        Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            For Each it As BarItem In Items
                If it.ItemShortcut IsNot Nothing AndAlso it.ItemShortcut.Key = e.KeyData AndAlso IsAvailable(it) Then
                    e.Handled = True
                    e.SuppressKeyPress = True
                    it.PerformClick()
                    Exit Sub
                End If
            Next
        End Sub
    End Class

End Namespace
