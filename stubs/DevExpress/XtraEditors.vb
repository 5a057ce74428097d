' Stand-in for the DevExpress editors the forms use, built on the WinForms controls: the text
' editors are text boxes, the combo box a drop-down list, the check editor a check box, the panels
' and group boxes their WinForms peers. Properties carries the settings the designer writes.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        [Default]
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Ellipsis
        Combo
        DropDown
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Implements System.ComponentModel.ISupportInitialize

        Friend Owner As Control
        ''' <summary>
        ''' Both appearances are only held: their colours and fonts never reach the control, while
        ''' DevExpress paints the editor with them.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public Property AutoHeight As Boolean = True

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private nMaxLength As Integer

        ''' <summary>The most characters the editor takes; 0 for no limit.</summary>
        Public Property MaxLength As Integer
            Get
                Return nMaxLength
            End Get
            Set(ByVal value As Integer)
                nMaxLength = value
                If TypeOf Owner Is TextBoxBase Then CType(Owner, TextBoxBase).MaxLength = If(value > 0, value, Integer.MaxValue)
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        ''' <summary>
        ''' The editor is a plain text box, so these buttons are never drawn and TextEditStyle is
        ''' not read, while DevExpress shows each button beside the text and can lock the text.
        ''' </summary>
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public Property TextEditStyle As TextEditStyles
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Public Property DropDownRows As Integer
            Get
                Return CType(Owner, ComboBox).MaxDropDownItems
            End Get
            Set(ByVal value As Integer)
                CType(Owner, ComboBox).MaxDropDownItems = Math.Max(1, value)
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(ByVal value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class TextEdit
        Inherits TextBox

        Private ReadOnly oProperties As RepositoryItemTextEdit
        Private oOldEditValue As Object = ""

        Public Sub New()
            oProperties = CreateProperties()
            oProperties.Owner = Me
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return oProperties
            End Get
        End Property

        ''' <summary>
        ''' A Nothing or DBNull set here reads back as "", and a number reads back as its text,
        ''' while DevExpress returns the object that was set.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString)
            End Set
        End Property

        ''' <summary>The value the editor held before the edit now being validated.</summary>
        Public ReadOnly Property OldEditValue As Object
            Get
                Return oOldEditValue
            End Get
        End Property

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            oOldEditValue = EditValue
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnValidated(ByVal e As EventArgs)
            MyBase.OnValidated(e)
            oOldEditValue = EditValue
        End Sub
    End Class

    Public Class ButtonEdit
        Inherits TextEdit

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As New RepositoryItemComboBox

        Public Sub New()
            Properties.Owner = Me
            ' The text can only be picked from the list, while a DevExpress ComboBoxEdit takes
            ' typed text unless its TextEditStyle forbids it.
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As New RepositoryItemCheckEdit

        Public Sub New()
            Properties.Owner = Me
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, BorderStyles.NoBorder, BorderStyles.Default)
            End Get
            Set(ByVal value As BorderStyles)
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
