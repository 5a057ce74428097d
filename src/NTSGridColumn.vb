Imports DevExpress.XtraEditors.Repository

''' <summary>A column of a grid: its label, length, whether it is required, its lookup, check values, and whether it can be edited.</summary>
Public Class NTSGridColumn
    Inherits DevExpress.XtraGrid.Columns.GridColumn

    Public NTSRepositoryComboBox As RepositoryItemComboBox
    Public NTSRepositoryItemCheck As RepositoryItemCheckEdit
    Public NTSRepositoryItemMemo As RepositoryItemMemoEdit
    Public NTSRepositoryItemText As RepositoryItemTextEdit
    Public NTSEtichetta As String = ""
    Public NTSMaxLen As Integer = 0
    Public NTSRichiesto As Boolean = False
    Public NTSZoom As String = ""
    Public NTSCheckValue As String = Nothing
    Public NTSUnCheckValue As String = Nothing

    ''' <summary>False locks the column's cells.</summary>
    Public Overridable Property Enabled As Boolean
        Get
            Return OptionsColumn.AllowEdit
        End Get
        Set(ByVal value As Boolean)
            OptionsColumn.AllowEdit = value
            If GridViewColumn IsNot Nothing Then GridViewColumn.ReadOnly = Not value
        End Set
    End Property

    ''' <summary>A text column: its label, its length, and whether it may stay empty.</summary>
    Public Overridable Sub NTSSetParamSTR(ByVal oMenu As CLE__MENU, ByVal strEtichetta As String, ByVal nMaxLen As Integer, ByVal bAccettaVuoto As Boolean)
        NTSEtichetta = strEtichetta
        NTSMaxLen = nMaxLen
        NTSRichiesto = Not bAccettaVuoto
    End Sub

    ''' <summary>A check column that stores strCheck when checked and strUnCheck when not.</summary>
    Public Overridable Sub NTSSetParamCHK(ByVal oMenu As CLE__MENU, ByVal strEtichetta As String, ByVal strCheck As String, ByVal strUnCheck As String)
        NTSEtichetta = strEtichetta
        NTSCheckValue = strCheck
        NTSUnCheckValue = strUnCheck
    End Sub

    Public Overridable Sub NTSSetRichiesto()
        NTSRichiesto = True
    End Sub

    Public Overridable Sub NTSSetParamZoom(ByVal strZoom As String)
        NTSZoom = strZoom
    End Sub

    Public Overrides Function CreateGridViewColumn() As DataGridViewColumn
        If NTSCheckValue IsNot Nothing Then
            Return New DataGridViewCheckBoxColumn With {.CellTemplate = New CellaCheck, .TrueValue = NTSCheckValue, .FalseValue = NTSUnCheckValue}
        End If
        Dim c As New DataGridViewTextBoxColumn
        If NTSMaxLen > 0 Then c.MaxInputLength = NTSMaxLen
        Return c
    End Function

    ''' <summary>A check cell over a text column: checked when it holds TrueValue; it writes TrueValue or FalseValue.</summary>
    Private Class CellaCheck
        Inherits DataGridViewCheckBoxCell

        Protected Overrides Function GetValue(ByVal rowIndex As Integer) As Object
            Return NTSCStr(MyBase.GetValue(rowIndex)) = NTSCStr(TrueValue)
        End Function

        Protected Overrides Function SetValue(ByVal rowIndex As Integer, ByVal value As Object) As Boolean
            If TypeOf value Is Boolean Then value = If(CBool(value), TrueValue, FalseValue)
            Return MyBase.SetValue(rowIndex, value)
        End Function
    End Class
End Class
