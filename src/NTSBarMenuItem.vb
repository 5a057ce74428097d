''' <summary>An item of a toolbar menu.</summary>
Public Class NTSBarMenuItem
    Inherits DevExpress.XtraBars.BarButtonItem

    Public NTSIsCheckBox As Boolean = False
End Class
