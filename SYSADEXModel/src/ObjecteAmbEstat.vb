Imports System.Runtime.Serialization
Imports System.ComponentModel.DataAnnotations.Schema

''' <summary>
''' Base de les entitats que viatgen entre els serveis: l'estat diu a la capa de dades què ha de fer
''' amb l'objecte. L'estat viatja amb el JSON; no és cap columna.
''' </summary>
<DataContract()> _
Public MustInherit Class ObjecteAmbEstat

    ''' <summary>
    ''' Un mateix estat té diversos noms al codi: cada nom val el mateix número, de manera que
    ''' l'estat que posa un client arriba al lector que en comprova un altre nom.
    ''' </summary>
    Public Enum EnumEstat
        Original = 0
        Nou = 1
        Inserit = 1
        Modificat = 2
        Modificada = 2
        Eliminat = 3
        Eliminada = 3
        Borrat = 3
        Esborrat = 3
        ObjecteEliminat = 3
    End Enum

    <DataMember()> _
    <NotMapped()> _
    Public Property Estat As EnumEstat

End Class
