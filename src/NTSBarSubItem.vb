''' <summary>A toolbar menu.</summary>
Public Class NTSBarSubItem
    Inherits DevExpress.XtraBars.BarSubItem

    ''' <summary>The image file of the menu.</summary>
    Public Overridable WriteOnly Property GlyphPath As String
        Set(ByVal value As String)
            Glyph = Image.FromFile(value)
        End Set
    End Property
End Class
