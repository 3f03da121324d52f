''' <summary>
''' Les rejilles de llibres i de préstecs i les metadades dels camps (SYSADEX.Datasets).
''' </summary>
Public Class DatasetsTests

    ''' <summary>
    ''' Camp tal com el guarden els formularis: en XML (GestorXML) els que tenen subcamps, tal qual la resta.
    ''' </summary>
    Private Shared Function Camp(clau As Integer, valor As String) As LLIBRE_CLAU_VALOR
        Return New LLIBRE_CLAU_VALOR With {.CLAU = clau, .VALOR = valor}
    End Function

    Private Shared Function Xml(clau As Integer, ParamArray subcamps As String()) As String
        Dim s As String = "<C" & clau & ">"
        For i As Integer = 0 To subcamps.Length - 1
            s &= vbCrLf & "    <" & Chr(65 + i) & ">" & subcamps(i) & "</" & Chr(65 + i) & ">"
        Next
        Return s & vbCrLf & "</C" & clau & ">"
    End Function

    Private Shared Function Llibres() As List(Of LLIBRE)
        Dim l1 As New LLIBRE With {.ID_LLIBRE = 7, .TIPUS = 1, .DOMINI = 1}
        For Each c In {Camp(5, "821.134 COL"), Camp(2, "20240315"), Camp(21, "978-84-0000-000-1"), Camp(22, "1234-5678"),
                       Camp(245, Xml(245, "Bearn", "o la sala de les nines")), Camp(100, Xml(100, "Llorenç", "Villalonga")),
                       Camp(259, Xml(259, "Palma", "Moll")), Camp(650, Xml(650, "Novel·la")), Camp(650, Xml(650, "Mallorca"))}  ' 650 es repeteix: es mostra el darrer
            l1.LLIBRE_CLAU_VALOR.Add(c)
        Next
        ' Sense autor (100): la columna queda buida.
        Dim l2 As New LLIBRE With {.ID_LLIBRE = 9, .TIPUS = 2, .DOMINI = 0}
        For Each c In {Camp(5, "004 INF"), Camp(245, Xml(245, "Manual en DVD")), Camp(2, "20231201")}
            l2.LLIBRE_CLAU_VALOR.Add(c)
        Next
        Return New List(Of LLIBRE) From {l1, l2}
    End Function

    <Fact>
    Public Sub RejillaLlibresUnaFilaPerLlibreEnLOrdreDeLesColumnes()
        Dim ds As DSTLlibresRejilla = TransformadorDadesLlibres.ObtenirDadesLlibresRejilla(Llibres())
        Assert.Equal(2, ds.LLIBRES_REJILLA.Count)
        ' usrLlibres mostra les columnes per posició: id, signatura, tipus, domini, títol, autor, ISBN, ISSN, lloc, tema, data.
        Assert.Equal(New Object() {7L, "821.134 COL", "Llibre", "Universal", "Bearn", "Llorenç Villalonga", "978-84-0000-000-1",
                                   "1234-5678", "Palma", "Mallorca", New Date(2024, 3, 15)}, ds.LLIBRES_REJILLA(0).ItemArray)
        Dim r = ds.LLIBRES_REJILLA(1)
        Assert.Equal(New Object() {9L, "004 INF", "SuportDigital", "Privat", "Manual en DVD"}, r.ItemArray.Take(5).ToArray())
        Assert.True(r.IsAUTORNull)
        Assert.Equal(New Date(2023, 12, 1), r("DATA_ENTRADA"))
        ' Els noms que llegeix usrDadesPrestarLlibre.
        Assert.Equal("Manual en DVD", r.TITOL)
        Assert.Equal("SuportDigital", r.DESC_TIPUS)
    End Sub

    <Fact>
    Public Sub RejillaPrestecsAmbEstatPersonaILlibre()
        Dim ls = Llibres()
        Dim persona As New PERSONA With {.NIF_PASS = "A00000001", .NOM = "JOAN", .COGNOMS = "PUIG FERRER", .TELEFON = 932220001, .EMAIL = "JOAN@EXEMPLE.CAT"}
        Dim tornat As New PRESTEC With {.ID_PRESTEC = 3, .ID_LLIBRE = 7, .NIF_PASS = "A00000001", .DATA_PRESTEC = New Date(2024, 4, 1),
                                        .DATA_TORNADA = New Date(2024, 4, 20), .COMENTARIS = "Tornat bé", .PERSONA = persona, .LLIBRE = ls(0)}
        Dim pendent As New PRESTEC With {.ID_PRESTEC = 4, .ID_LLIBRE = 9, .NIF_PASS = "A00000001", .DATA_PRESTEC = New Date(2024, 5, 2),
                                         .PERSONA = persona, .LLIBRE = ls(1)}
        Dim ds As DSTPrestecsRejilla = TransformadorDadesPrestecs.ObtenirDadesPrestecsRejilla(New List(Of PRESTEC) From {tornat, pendent})
        Assert.Equal(2, ds.PRESTECS_REJILLA.Count)
        ' usrPrestecs mostra per posició: id préstec, id llibre, estat, dates, comentaris, persona (5) i llibre (signatura, tipus, títol, autor, ISBN).
        Assert.Equal(New Object() {3L, 7L, "Finalitzat", New Date(2024, 4, 1), New Date(2024, 4, 20), "Tornat bé", "A00000001", "JOAN", "PUIG FERRER",
                                   932220001, "JOAN@EXEMPLE.CAT", "821.134 COL", "Llibre", "Bearn", "Llorenç Villalonga", "978-84-0000-000-1"},
                     ds.PRESTECS_REJILLA(0).ItemArray.Take(16).ToArray())
        Dim r = ds.PRESTECS_REJILLA.FindByID_PRESTEC(4)
        Assert.Equal("Pendent", r.ESTAT_PRESTEC)
        Assert.True(r.IsDATA_TORNADANull)
        Assert.True(r.IsCOMENTARISNull)
        Assert.Equal("Manual en DVD", r.TITOL)
        Assert.True(r.IsAUTORNull)
    End Sub

    <Fact>
    Public Sub LesMetadadesDelsCampsSonUnRecursIncrustat()
        Assert.Contains("SYSADEX.Datasets.DSMetadadesCampsSysadexLlibre.xml", GetType(TransformadorDadesLlibres).Assembly.GetManifestResourceNames())
        Dim ds As New DSTCampsSysadexLlibre
        ds.ReadXml(TransformadorDadesLlibres.GetMetadadesCampsSYSADEXLlibre())
        Assert.Equal({2, 5, 21, 22, 100, 245, 259, 650, 654}, ds.CAMPS_SYSADEXLlibre.Select(Function(c) c.NUM_CAMP).ToArray())
        Assert.Equal("Autor", ds.CAMPS_SYSADEXLlibre.FindByNUM_CAMP(TransformadorDadesLlibres.CAMP_AUTOR).DESCRIPCIO)
        Assert.True(ds.CAMPS_SYSADEXLlibre.FindByNUM_CAMP(650).ES_REPLICABLE)
        Assert.False(ds.CAMPS_SYSADEXLlibre.FindByNUM_CAMP(245).ES_REPLICABLE)
        ' Els camps amb parts tenen subcamp A; els altres (data, signatura, ISBN, ISSN) es guarden tal qual.
        Assert.Equal("Cognoms", ds.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(100, "B").DESCRIPCIO)
        Assert.NotNull(ds.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(654, "A"))
        Assert.Null(ds.SUBCAMPS_SYSADEXLlibre.FindByNUM_CAMPSUBCAMP(5, "A"))
        Assert.Equal(3, ds.CAMPS_SYSADEXLlibre.FindByNUM_CAMP(259).GetSUBCAMPS_SYSADEXLlibreRows().Length)
    End Sub

    <Fact>
    Public Sub ComparaDataSetsDonaLesTaulesQueNoCoincideixen()
        Dim ds As DSTLlibresRejilla = TransformadorDadesLlibres.ObtenirDadesLlibresRejilla(Llibres())
        Assert.Empty(Utils.ComparaDataSets(ds, ds.Copy()))
        ' Una taula que el segon no té també és una diferència.
        Assert.Equal({"LLIBRES_REJILLA"}, Utils.ComparaDataSets(ds, New DataSet).Cast(Of String)())
    End Sub

End Class
