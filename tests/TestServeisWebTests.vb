''' <summary>
''' Les tres proves de l'eina 013 (SYSADEX.TestServeisWeb) contra els serveis en marxa, com les
''' llança el botó Acceptar de Form1.
''' </summary>
<Collection("Serveis")>
Public Class TestServeisWebTests

    <Fact>
    Public Sub ExecutaTest_PersonesLlibresPrestecs()
        Assert.True(SYSADEX.TestServeisWeb.Persones.executaTest())
        Assert.Equal("Nom Lector", New SYSADEX.InterficieNegoci.clsPersones().DonaPersonaPerId("A00000001").NOM)
        Assert.True(SYSADEX.TestServeisWeb.Llibres.executaTest())
        Assert.NotEmpty(New SYSADEX.InterficieNegoci.clsLlibres().DonaLlibresPerFiltre(New FiltreDadesLlibres With {.titol = "cv_CAMP_TITOL", .ISBN = "cv_CAMP_ISBN"}))
        ' El préstec de la prova va al llibre 3 i al NIF A00000008 que fixa Prestecs.vb, que poden no
        ' existir en aquesta base de dades: només es comprova que el servei l'accepta.
        Assert.True(SYSADEX.TestServeisWeb.Prestecs.executaTest())
    End Sub

End Class
