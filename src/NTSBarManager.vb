''' <summary>The manager of a window's toolbars.</summary>
Public Class NTSBarManager
    Inherits DevExpress.XtraBars.BarManager
End Class
