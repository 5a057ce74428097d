' Stand-in for the module of the suite FRMEMWMAI: the composition of an e-mail with the integrated mail. It shows what it was handed (see NTSModulo).
Public Class FRMEMWMAI
    Inherits NTSModulo
End Class
