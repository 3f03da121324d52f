''' <summary>
''' Two named values fixed at codes 0 and 1, so each maps to a stable integer.
''' </summary>
Public Enum eTipusDomini
    Privat = 0
    Universal = 1
End Enum
