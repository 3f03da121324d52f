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
    PrestecsTots = 0
    PrestecsCaducatsINOTornats = 1
    PrestecsTornats = 2
    PrestecsCaducats = 3

End Enum

Public Enum eNivellAnalisi
    M = 0
    N = 1
    Z = 2
    PS = 3
End Enum
