' Stand-in for the module of the suite FRM__CLIE: the customer account window. It shows what it was handed (see NTSModulo).
Public Class FRM__CLIE
    Inherits NTSModulo
End Class
