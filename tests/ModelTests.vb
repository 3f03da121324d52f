''' <summary>
''' L'estat d'un objecte té diversos noms: el que posa cada client ha d'arribar al lector.
''' </summary>
Public Class ModelTests

    <Fact>
    Public Sub ElsNomsDunMateixEstatSonElMateixValor()
        ' L'escriptori marca Eliminat i gestorPersona llegeix Borrat; un préstec marcat Esborrat es llegeix ObjecteEliminat.
        Assert.Equal(ObjecteAmbEstat.EnumEstat.Borrat, ObjecteAmbEstat.EnumEstat.Eliminat)
        Assert.Equal(ObjecteAmbEstat.EnumEstat.ObjecteEliminat, ObjecteAmbEstat.EnumEstat.Esborrat)
        Assert.Equal(ObjecteAmbEstat.EnumEstat.Nou, ObjecteAmbEstat.EnumEstat.Inserit)
        Assert.Equal(ObjecteAmbEstat.EnumEstat.Modificat, ObjecteAmbEstat.EnumEstat.Modificada)
        Assert.NotEqual(ObjecteAmbEstat.EnumEstat.Original, ObjecteAmbEstat.EnumEstat.Modificat)
    End Sub

    <Fact>
    Public Sub LEstatViatjaAmbElJson()
        Dim p As New PERSONA With {.NIF_PASS = "A1", .Estat = ObjecteAmbEstat.EnumEstat.Eliminat}
        Dim json As String = Newtonsoft.Json.JsonConvert.SerializeObject(p)
        Dim llegida = Newtonsoft.Json.JsonConvert.DeserializeObject(Of PERSONA)(json)
        Assert.Equal(ObjecteAmbEstat.EnumEstat.Borrat, llegida.Estat)
    End Sub

End Class
