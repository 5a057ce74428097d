''' <summary>
''' A check box that holds a text value: NTSCheckValue when checked, NTSUnCheckValue when not. The
''' column it is bound to is NTSText.NTSDbField.
''' </summary>
Public Class NTSCheckBox
    Inherits DevExpress.XtraEditors.CheckEdit

    Public NTSCheckValue As String = "S"
    Public NTSUnCheckValue As String = "N"
    Public ReadOnly NTSText As New NTSTextBoxStr

    Public Overridable Property NTSValore As String
        Get
            Return If(Checked, NTSCheckValue, NTSUnCheckValue)
        End Get
        Set(ByVal value As String)
            Checked = (NTSCStr(value) = NTSCheckValue)
        End Set
    End Property
End Class
