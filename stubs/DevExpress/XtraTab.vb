' Stand-in for the DevExpress tab control: a WinForms TabControl whose pages switch as usual.
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public ReadOnly Property Appearance As New PageAppearance
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub, whereas the DevExpress control holds back
        ''' its layout until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
