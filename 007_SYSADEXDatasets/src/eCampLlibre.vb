''' <summary>
''' Camps MARC dels llibres pels quals es filtra: els mateixos números que fan servir gestorLlibre i
''' TransformadorDadesLlibres.
''' </summary>
Public Enum eCampLlibre
    signatura = 5
    titol = 245
    nomAutor = 100
    tema0 = 650
    ISBN = 21
    ISSN = 22
    lloc = 259
End Enum
