''' <summary>A panel.</summary>
Public Class NTSPanel
    Inherits DevExpress.XtraEditors.PanelControl

    ''' <summary>
    ''' Off by default; a plain field, so setting it triggers nothing.
    ''' </summary>
    Public NTSActiveTrasparency As Boolean = False
End Class
