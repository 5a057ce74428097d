''' <summary>A button.</summary>
Public Class NTSButton
    Inherits DevExpress.XtraEditors.SimpleButton

    Public ImageText As String = ""

    ''' <summary>
    ''' Passes straight through to the control's ContextMenuStrip, so reading or setting either name
    ''' reaches the same menu.
    ''' </summary>
    Public Overridable Property NTSContextMenu As ContextMenuStrip
        Get
            Return ContextMenuStrip
        End Get
        Set(ByVal value As ContextMenuStrip)
            ContextMenuStrip = value
        End Set
    End Property
End Class
