''' <summary>A grid; its MainView is an NTSGridView.</summary>
Public Class NTSGrid
    Inherits DevExpress.XtraGrid.GridControl
End Class
