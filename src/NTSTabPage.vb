''' <summary>A page of a tab control.</summary>
Public Class NTSTabPage
    Inherits DevExpress.XtraTab.XtraTabPage

    Public Overridable Property Enable As Boolean
        Get
            Return Enabled
        End Get
        Set(ByVal value As Boolean)
            Enabled = value
        End Set
    End Property
End Class
