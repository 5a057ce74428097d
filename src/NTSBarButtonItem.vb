''' <summary>A toolbar button.</summary>
Public Class NTSBarButtonItem
    Inherits DevExpress.XtraBars.BarButtonItem

    ''' <summary>The image file of the button.</summary>
    Public Overridable WriteOnly Property GlyphPath As String
        Set(ByVal value As String)
            Glyph = Image.FromFile(value)
        End Set
    End Property
End Class
