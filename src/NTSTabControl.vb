''' <summary>A tab control.</summary>
Public Class NTSTabControl
    Inherits DevExpress.XtraTab.XtraTabControl
End Class
