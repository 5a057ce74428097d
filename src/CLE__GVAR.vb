''' <summary>Company-wide settings read once at the start.</summary>
Public Class CLE__GVAR
    ''' <summary>"S" when customer discounts come from the price list, so the lead's discount class is hidden.</summary>
    Public strSconClCliDaList As String = "N"
End Class
