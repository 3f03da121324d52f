Imports SYSADEX.InterficieNegoci

''' <summary>
''' Cada mètode públic de clsPersones, clsLlibres i clsPrestecs contra els serveis en marxa
''' (ServeisSYSADEX/serveis.sh start). Cada prova fa servir NIFs i títols propis, perquè la base
''' de dades dels serveis es conserva d'una execució a l'altra. Les proves que criden els serveis van d'una en
''' una (col·lecció "Serveis"): peticions alhora sobre la mateixa base SQLite fallen amb "database is locked".
''' </summary>
<Collection("Serveis")>
Public Class InterficieNegociTests

    ''' <summary>
    ''' Makes an eight-digit tag from a new GUID's hash, so the NIFs and titles of each run differ
    ''' from those kept by earlier runs. A hash of -123456789 gives 123456789 Mod 100000000 =
    ''' 23456789, and 42 gives "00000042".
    ''' </summary>
    Private Shared Function Unic() As String
        Return (Math.Abs(Guid.NewGuid().GetHashCode()) Mod 100000000).ToString("D8")
    End Function

    ''' <summary>
    ''' Password and surname are built from the NIF and the name, so the login and surname checks
    ''' can compute them again.
    ''' </summary>
    Private Shared Function NovaPersona(nif As String, nom As String) As PERSONA
        Return New PERSONA With {.NIF_PASS = nif, .MOT_PASS = "clau" & nif, .ROL = 1, .NOM = nom, .COGNOMS = "Cognoms " & nom,
                                 .TELEFON = 930000000, .EMAIL = "lector@biblioteca.example", .ADRECA = "Carrer 1", .CP = 8001,
                                 .Estat = ObjecteAmbEstat.EnumEstat.Nou}
    End Function

    ''' <summary>
    ''' Stores four plain-text fields under keys 245, 100, 5 and 650. The filter test reads them
    ''' back as title, author, signature and topic.
    ''' </summary>
    Private Shared Function NouLlibre(titol As String, autor As String) As LLIBRE
        Dim llibre As New LLIBRE With {.ID_LLIBRE = -1, .TIPUS = 1, .Estat = ObjecteAmbEstat.EnumEstat.Nou}
        For Each camp In {New KeyValuePair(Of Integer, String)(245, titol), New KeyValuePair(Of Integer, String)(100, autor),
                          New KeyValuePair(Of Integer, String)(5, "SIG-" & titol), New KeyValuePair(Of Integer, String)(650, "Tema " & titol)}
            llibre.LLIBRE_CLAU_VALOR.Add(New LLIBRE_CLAU_VALOR With {.ID_LLIBRE = -1, .CLAU = camp.Key, .VALOR = camp.Value,
                                                                     .Estat = ObjecteAmbEstat.EnumEstat.Nou})
        Next
        Return llibre
    End Function

    ''' <summary>
    ''' Throws if the book has no field with that key.
    ''' </summary>
    Private Shared Function Valor(llibre As LLIBRE, clau As Integer) As String
        Return llibre.LLIBRE_CLAU_VALOR.First(Function(c) c.CLAU = clau).VALOR
    End Function

    <Fact>
    Public Sub Persones_DesaLlegeixCercaLoginActualitzaEsborra()
        Dim cls As New clsPersones
        Dim u As String = Unic()
        cls.ActualitzaPersones(New List(Of PERSONA) From {NovaPersona("T" & u, "Nom" & u), NovaPersona("U" & u, "Nom" & u)})

        ' A NIF with surrounding spaces still finds the person.
        Dim persona As PERSONA = cls.DonaPersonaPerId(" T" & u & " ")
        Assert.Equal("Nom" & u, persona.NOM)
        Assert.Equal(930000000L, persona.TELEFON)
        ' Both people were given the same name, so a name search finds two.
        Assert.Equal(2, cls.DonaPersonesPerIdNomCognom("", "Nom" & u, "").Count)
        Assert.Equal("U" & u, cls.DonaPersonesPerIdNomCognom("U" & u, "", "Cognoms").Single().NIF_PASS)
        ' Password first, NIF second. The other person's password gives Nothing.
        Assert.Equal("T" & u, cls.DonaPersonesPerLogin("clauT" & u, "T" & u).Single().NIF_PASS)
        Assert.Null(cls.DonaPersonesPerLogin("clauU" & u, "T" & u))

        persona.NOM = "Canviat" & u
        persona.Estat = ObjecteAmbEstat.EnumEstat.Modificat
        cls.ActualitzaPersones(New List(Of PERSONA) From {persona})
        Assert.Equal("Canviat" & u, cls.DonaPersonaPerId("T" & u).NOM)

        Dim esborrar As PERSONA = cls.DonaPersonaPerId("T" & u)
        ' Borrat is the state that deletes a person through ActualitzaPersones.
        esborrar.Estat = ObjecteAmbEstat.EnumEstat.Borrat
        cls.ActualitzaPersones(New List(Of PERSONA) From {esborrar})
        Assert.Null(cls.DonaPersonaPerId("T" & u))
        ' After the deletion, a search returns an empty list, not Nothing.
        Assert.Empty(cls.DonaPersonesPerIdNomCognom("T" & u, "", ""))
    End Sub

    <Fact>
    Public Sub Llibres_DesaCercaLlegeixModificaEsborra()
        Dim cls As New clsLlibres
        Dim u As String = Unic()
        cls.ActualitzaLlibres(New List(Of LLIBRE) From {NouLlibre("Titol" & u & "A", "Autor" & u), NouLlibre("Titol" & u & "B", "Altre" & u)})

        ' Both titles contain "Titol" plus the tag, so the title filter finds the two books.
        Dim trobats As List(Of LLIBRE) = cls.DonaLlibresPerFiltre(New FiltreDadesLlibres With {.titol = "Titol" & u})
        Assert.Equal(2, trobats.Count)
        ' Every criterion must hold: only book B has the other author, and the topic, signature
        ' and type criteria match it as well.
        Dim perAutor As LLIBRE = cls.DonaLlibresPerFiltre(New FiltreDadesLlibres With {.titol = "Titol" & u, .nomAutor = "Altre" & u,
                                                                                       .tema = "Tema", .signatura = "SIG-",
                                                                                       .tipusPublicacio = eTipusPublicacio.Llibre}).Single()
        Assert.Equal("Titol" & u & "B", Valor(perAutor, 245))

        Dim llibre As LLIBRE = cls.DonaLlibresPerIdLlibre(perAutor.ID_LLIBRE)
        ' Reading by id returns exactly the four fields that were saved.
        Assert.Equal(4, llibre.LLIBRE_CLAU_VALOR.Count)
        Assert.Equal("Altre" & u, Valor(llibre, 100))

        llibre.Estat = ObjecteAmbEstat.EnumEstat.Modificat
        llibre.LLIBRE_CLAU_VALOR.First(Function(c) c.CLAU = 245).VALOR = "Titol" & u & "C"
        cls.ActualitzaLlibres(New List(Of LLIBRE) From {llibre})
        Assert.Equal("Titol" & u & "C", Valor(cls.DonaLlibresPerIdLlibre(llibre.ID_LLIBRE), 245))

        cls.EsborraPerIdLlibre(llibre.ID_LLIBRE)
        Assert.Null(cls.DonaLlibresPerIdLlibre(llibre.ID_LLIBRE))
        ' Only book A is left with the tag, and a filter on the changed title finds nothing.
        Assert.Equal("Titol" & u & "A", Valor(cls.DonaLlibresPerFiltre(New FiltreDadesLlibres With {.titol = "Titol" & u}).Single(), 245))
        Assert.Empty(cls.DonaLlibresPerFiltre(New FiltreDadesLlibres With {.titol = "Titol" & u & "C"}))
        ' Esborrar un id que ja no existeix no fa res.
        cls.EsborraPerIdLlibre(llibre.ID_LLIBRE)
    End Sub

    <Fact>
    Public Sub Prestecs_DesaFiltraTornaReobreEsborra()
        Dim u As String = Unic()
        Dim nif As String = "P" & u
        Dim cls As New clsPrestecs
        ' The person is saved before the loans that point to its NIF.
        Call New clsPersones().ActualitzaPersones(New List(Of PERSONA) From {NovaPersona(nif, "Lector" & u)})
        Dim clsLl As New clsLlibres
        clsLl.ActualitzaLlibres(New List(Of LLIBRE) From {NouLlibre("Prestat" & u & "A", "Autor" & u), NouLlibre("Prestat" & u & "B", "Autor" & u)})
        Dim llibres As List(Of LLIBRE) = clsLl.DonaLlibresPerFiltre(New FiltreDadesLlibres With {.titol = "Prestat" & u})
        ' The two books are told apart by the last letter of their titles, since the filter gives
        ' no order.
        Dim idA As Long = llibres.First(Function(l) Valor(l, 245).EndsWith("A")).ID_LLIBRE
        Dim idB As Long = llibres.First(Function(l) Valor(l, 245).EndsWith("B")).ID_LLIBRE

        ' A: fa 30 dies, pendent; B: fa 3 dies, tornat; C: ahir, pendent, de l'altre llibre.
        cls.ActualitzaPrestec(New List(Of PRESTEC) From {
            New PRESTEC With {.ID_PRESTEC = -1, .NIF_PASS = nif, .ID_LLIBRE = idA, .DATA_PRESTEC = Today.AddDays(-30), .COMENTARIS = "A"},
            New PRESTEC With {.ID_PRESTEC = -1, .NIF_PASS = nif, .ID_LLIBRE = idA, .DATA_PRESTEC = Today.AddDays(-3), .DATA_TORNADA = Today.AddDays(-1), .COMENTARIS = "B"},
            New PRESTEC With {.ID_PRESTEC = -1, .NIF_PASS = nif, .ID_LLIBRE = idB, .DATA_PRESTEC = Today.AddDays(-1), .COMENTARIS = "C"}})

        Dim sense As New FiltreDadesLlibres
        ' Joins the comments of the hits in sorted order, so "ABC" means all three loans. The NIF
        ' filter leaves out loans from earlier runs.
        Dim comentaris = Function(estat As eEstatPrestec, ini As String, filtre As FiltreDadesLlibres) _
            String.Join("", cls.DonaPrestecsPerFiltres(ini, "", estat, nif, "", "", filtre).Select(Function(p) p.COMENTARIS).OrderBy(Function(c) c))
        Assert.Equal("ABC", comentaris(eEstatPrestec.Tots, "", sense))
        Assert.Equal("AC", comentaris(eEstatPrestec.Pendents, "", sense))
        Assert.Equal("B", comentaris(eEstatPrestec.Finalitzats, "", sense))
        ' Of the two pending loans, only the one lent 30 days ago counts. The one lent yesterday
        ' does not.
        Assert.Equal("A", comentaris(eEstatPrestec.Pendents15dies, "", sense))
        ' The start date five days ago, with a time part, keeps the loans from 3 days and 1 day
        ' ago and leaves out the 30-day one.
        Assert.Equal("BC", comentaris(eEstatPrestec.Tots, Today.AddDays(-5).ToString("yyyy-MM-dd' 00:00:00'"), sense))
        Assert.Equal("C", comentaris(eEstatPrestec.Tots, "", New FiltreDadesLlibres With {.titol = "Prestat" & u & "B"}))
        ' Searching by name alone, with no NIF, still loads the person on each loan.
        Assert.Equal("Lector" & u, cls.DonaPrestecsPerFiltres("", "", eEstatPrestec.Tots, "", "Lector" & u, "", sense)(0).PERSONA.NOM)

        ' Book A has two loans, but the returned one is not pending.
        Assert.Equal("A", cls.DonaPrestecsPendentsPerIdLlibre(idA).Single().COMENTARIS)
        ' Tots els préstecs d'un llibre i Actualitza no tenen mètode a clsPrestecs: van pel client del servei.
        Dim srv As New serveiPrestecs.srvPrestecsSoapClient
        ' The service takes the book id as a string and answers with JSON. Both of book A's loans
        ' come back, including the returned one.
        Dim prestecs = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of PRESTEC))(srv.DonaPrestecsPerIdLlibre(CStr(idA)))
        Assert.Equal(2, prestecs.Count)
        Dim idPrestec As Long = prestecs.First(Function(p) p.COMENTARIS = "A").ID_PRESTEC
        Assert.Equal(nif, cls.DonaPrestecs(idPrestec).NIF_PASS)
        Assert.Equal(idA, cls.DonaPrestecPerIdPrestec(idPrestec).ID_LLIBRE)

        ' Tornar, reobrir i esborrar, com ho fa el programa: el préstec es torna a llegir per id.
        Dim prestec As List(Of PRESTEC) = cls.DonaPrestecsPerIdPrestec(idPrestec)
        prestec(0).DATA_TORNADA = Today
        cls.ActualitzaPrestec(prestec)
        ' After the return, book A has no pending loan, and the result is Nothing.
        Assert.Null(cls.DonaPrestecsPendentsPerIdLlibre(idA))
        prestec = cls.DonaPrestecsPerIdPrestec(idPrestec)
        ' Clearing the return date and saving through the service's Actualitza reopens the loan.
        prestec(0).DATA_TORNADA = Nothing
        srv.Actualitza(Newtonsoft.Json.JsonConvert.SerializeObject(prestec))
        Assert.Equal(idPrestec, cls.DonaPrestecsPendentsPerIdLlibre(idA).Single().ID_PRESTEC)
        prestec = cls.DonaPrestecsPerIdPrestec(idPrestec)
        prestec(0).Estat = ObjecteAmbEstat.EnumEstat.Esborrat
        cls.ActualitzaPrestec(prestec)
        Assert.Null(cls.DonaPrestecs(idPrestec))
        ' Deleting loan A leaves loan B as book A's only loan.
        Assert.Equal("B", cls.DonaPrestecsPerFiltres("", "", eEstatPrestec.Tots, nif, "", "", New FiltreDadesLlibres With {.titol = "Prestat" & u & "A"}).Single().COMENTARIS)

        ' Un id o un NIF que no existeixen no donen res.
        Assert.Null(cls.DonaPrestecsPerIdPrestec(idPrestec))
        ' An unknown book id gives Nothing, and an unknown NIF gives an empty list.
        Assert.Null(cls.DonaPrestecsPendentsPerIdLlibre(-7))
        Assert.Empty(cls.DonaPrestecsPerFiltres("", "", eEstatPrestec.Tots, "X" & u, "", "", sense))
    End Sub

End Class
