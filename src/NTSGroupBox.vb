''' <summary>A group box.</summary>
Public Class NTSGroupBox
    Inherits DevExpress.XtraEditors.GroupControl
End Class
