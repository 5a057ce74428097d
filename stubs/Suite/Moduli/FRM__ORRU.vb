' Stand-in for the module of the suite FRM__ORRU: the roles linked to a contact. It shows what it was handed (see NTSModulo).
Public Class FRM__ORRU
    Inherits NTSModulo
End Class
