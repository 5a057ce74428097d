''' <summary>States of a child window: no record open, or a record being edited.</summary>
Public Enum NTSStateChild
    Nessuna = 0
    InEdit = 1
End Enum
