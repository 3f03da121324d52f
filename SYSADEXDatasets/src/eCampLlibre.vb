''' <summary>
''' Camps MARC dels llibres pels quals es filtra: els números de TransformadorDadesLlibres.
''' </summary>
Public Enum eCampLlibre
    signatura = TransformadorDadesLlibres.CAMP_SIGNATURA
    titol = TransformadorDadesLlibres.CAMP_TITOL
    nomAutor = TransformadorDadesLlibres.CAMP_AUTOR
    tema = TransformadorDadesLlibres.CAMP_TEMA
    ISBN = TransformadorDadesLlibres.CAMP_ISBN
    ISSN = TransformadorDadesLlibres.CAMP_ISSN
    lloc = TransformadorDadesLlibres.CAMP_LLOC_PUB
End Enum
