''' <summary>A toolbar.</summary>
Public Class NTSBar
    Inherits DevExpress.XtraBars.Bar

    ''' <summary>Gives each button a tooltip with its caption and shortcut key.</summary>
    Public Overridable Sub NTSSetToolTip()
        Dim kc As New KeysConverter
        For Each t As ToolStripItem In ToolStrip.Items
            Dim it As DevExpress.XtraBars.BarItem = TryCast(t.Tag, DevExpress.XtraBars.BarItem)
            If it IsNot Nothing AndAlso it.ItemShortcut IsNot Nothing Then t.ToolTipText = it.Caption & " (" & kc.ConvertToString(it.ItemShortcut.Key) & ")"
        Next
    End Sub
End Class
