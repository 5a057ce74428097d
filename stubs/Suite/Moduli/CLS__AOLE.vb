' Stand-in for the module of the suite CLS__AOLE: the objects associated with a record. It shows what it was handed (see NTSModulo).
Public Class CLS__AOLE
    Inherits NTSModulo
End Class
