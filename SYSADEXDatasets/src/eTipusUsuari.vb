''' <summary>
''' Three named values with codes 0 to 2; any other integer still converts without error.
''' </summary>
Public Enum eTipusUsuari
    Documentalista = 0
    Registrat = 1
    Anonim = 2
End Enum
