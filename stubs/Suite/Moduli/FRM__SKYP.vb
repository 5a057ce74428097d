' Stand-in for the module of the suite FRM__SKYP: the Skype call of a lead or contact. It shows what it was handed (see NTSModulo).
Public Class FRM__SKYP
    Inherits NTSModulo
End Class
