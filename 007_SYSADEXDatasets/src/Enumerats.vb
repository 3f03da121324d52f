Public Enum eTipusPublicacio
    Tots = 0
    Llibre = 1
    SuportDigital = 2

End Enum

Public Enum eEstatPrestec
    Tots = 0
    Pendents = 1
    Finalitzats = 2
    Pendents15dies = 3   ' estàn pendents a 15 dies de la data de retorn

End Enum

Public Enum eNivellAnalisi
    JM = 0
    PM = 1
    AH = 2
    CH = 3
End Enum
