' Stand-in for the module of the suite FRMEMCMAI: the console of the e-mails exchanged. It shows what it was handed (see NTSModulo).
Public Class FRMEMCMAI
    Inherits NTSModulo
End Class
