' Stand-in for the module of the suite FRMCRCRAC: the CRM activity window. It shows what it was handed (see NTSModulo).
Public Class FRMCRCRAC
    Inherits NTSModulo
End Class
