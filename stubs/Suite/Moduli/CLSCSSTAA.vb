' Stand-in for the module of the suite CLSCSSTAA: the print and view of calls, activities, contracts and serial numbers. It shows what it was handed (see NTSModulo).
Public Class CLSCSSTAA
    Inherits NTSModulo
End Class
