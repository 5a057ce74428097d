' Stand-in for the module of the suite FRM__ANEX: the extension fields of a record, edited in the grid of the DataTable it is handed. It shows what it was handed (see NTSModulo).
Public Class FRM__ANEX
    Inherits NTSModulo
End Class
