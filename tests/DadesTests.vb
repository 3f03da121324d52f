Imports System.IO
Imports Newtonsoft.Json
Imports SYSADEX.Dades

''' <summary>
''' SYSADEX.Dades sobre una base de dades nova feta amb l'script d'esquema (SQLite, substitut de SQL Server).
''' Les dades passen per JSON com entre el client i els serveis, i els resultats es serialitzen com fan els serveis.
''' </summary>
Public Class DadesTests

    ''' <summary>
    ''' Gives each test a fresh database: a folder named after the process id, so test processes
    ''' running at once never share it, and the AppDomain's DataDirectory is pointed there before
    ''' any connection is opened here or by the data classes.
    ''' </summary>
    Private Shared Sub BaseDadesNova()
        Dim carpeta As String = Path.Combine(Path.GetTempPath(), "sysadex-dades-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(carpeta)
        AppDomain.CurrentDomain.SetData("DataDirectory", carpeta)
        ' Removes the file left by an earlier test in the same process. The folder was just
        ' created, so a missing file is not an error.
        File.Delete(Path.Combine(carpeta, "SYSADEX-proves.db"))
        ' SQLite crea el fitxer en obrir la connexió; l'script d'esquema hi fa les taules.
        Using connexio As New System.Data.SQLite.SQLiteConnection(System.Configuration.ConfigurationManager.ConnectionStrings("Contexte").ConnectionString)
            ' Opening the connection creates an empty database file, so the schema script always
            ' runs against a database with no tables.
            connexio.Open()
            Using ordre As System.Data.SQLite.SQLiteCommand = connexio.CreateCommand()
                ' The whole script goes in one command and is read from the test output folder, so
                ' the script file must be copied there next to the test assembly.
                ordre.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EsquemaSYSADEX.sql"))
                ordre.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Anada i tornada per JSON, com fan els serveis i els seus clients.
    ''' </summary>
    Private Shared Function PerJson(Of T)(valor As T) As T
        ' Serializes and deserializes, so the result is a new object graph. Anything the JSON does
        ' not carry is lost, exactly as between client and services, and editing the result never
        ' touches the original.
        Return JsonConvert.DeserializeObject(Of T)(JsonConvert.SerializeObject(valor))
    End Function

    ''' <summary>
    ''' Builds a book marked new, with id -1 on the book and on each field. Values are matched to
    ''' keys by position: the first goes to signatura, the second to titol, and so on up to lloc.
    ''' Fewer than seven values leave the later fields out, and more than seven overflow the key
    ''' array.
    ''' </summary>
    Private Shared Function NouLlibre(tipus As eTipusPublicacio, ParamArray valors As String()) As LLIBRE
        Dim llibre As New LLIBRE With {.ID_LLIBRE = -1, .TIPUS = tipus, .Estat = ObjecteAmbEstat.EnumEstat.Nou}
        Dim claus As Integer() = {eCampLlibre.signatura, eCampLlibre.titol, eCampLlibre.nomAutor, eCampLlibre.tema, eCampLlibre.ISBN, eCampLlibre.ISSN, eCampLlibre.lloc}
        For i As Integer = 0 To valors.Length - 1
            llibre.LLIBRE_CLAU_VALOR.Add(New LLIBRE_CLAU_VALOR With {.ID_CLAU_VALOR = -1, .ID_LLIBRE = -1, .CLAU = claus(i), .VALOR = valors(i), .Estat = ObjecteAmbEstat.EnumEstat.Nou})
        Next
        Return llibre
    End Function

    ''' <summary>
    ''' Saves two books in one call, then reads back every book with an empty filter. Sorting by
    ''' ID_LLIBRE puts them in the order they were listed here, which the first test checks by
    ''' asserting that the ids increase.
    ''' </summary>
    Private Shared Function DesaLlibres() As List(Of LLIBRE)
        gestorLlibre.ActualitzaLlibres(PerJson(New List(Of LLIBRE) From {
            NouLlibre(eTipusPublicacio.Llibre, "SIG-001", "Tirant lo Blanc", "Joanot Martorell", "Novel·la", "978-84-1", "1234-5678", "València"),
            NouLlibre(eTipusPublicacio.SuportDigital, "SIG-002", "Mecanoscrit del segon origen", "Manuel de Pedrolo", "Ciència-ficció", "978-84-2", "8765-4321", "Barcelona")}))
        Return gestorLlibre.DonaLlibresPerFiltre(New FiltreDadesLlibres).OrderBy(Function(l) l.ID_LLIBRE).ToList()
    End Function

    ''' <summary>
    ''' Returns the first field with that key. A book without the key makes First throw instead of
    ''' returning Nothing.
    ''' </summary>
    Private Shared Function Valor(llibre As LLIBRE, camp As eCampLlibre) As String
        Return llibre.LLIBRE_CLAU_VALOR.First(Function(cv) cv.CLAU = camp).VALOR
    End Function

    ''' <summary>
    ''' Covers the full life of a book through the data layer: ids assigned on save, fields read
    ''' back, fields replaced on update, and deletion by id or by state, checked directly in the
    ''' llibre_clau_valor table.
    ''' </summary>
    <Fact>
    Public Sub UnLlibreEsDesaEsLlegeixEsModificaIEsEsborraAmbElsSeusCamps()
        BaseDadesNova()
        Dim llibres = DesaLlibres()
        Assert.Equal(2, llibres.Count)
        ' Saving replaces the -1 placeholders with positive database ids, and the second book gets
        ' the larger one.
        Assert.True(llibres(0).ID_LLIBRE > 0 AndAlso llibres(1).ID_LLIBRE > llibres(0).ID_LLIBRE)

        Dim llegit As LLIBRE = PerJson(gestorLlibre.DonaLlibresPerIdLlibre(llibres(1).ID_LLIBRE))
        Assert.Equal(CInt(eTipusPublicacio.SuportDigital), llegit.TIPUS)
        Assert.Equal(7, llegit.LLIBRE_CLAU_VALOR.Count)
        ' Each field comes back carrying the book's real id, not the -1 it was sent with.
        Assert.All(llegit.LLIBRE_CLAU_VALOR, Sub(cv) Assert.Equal(llegit.ID_LLIBRE, cv.ID_LLIBRE))
        Assert.Equal("Manuel de Pedrolo", Valor(llegit, eCampLlibre.nomAutor))
        ' An unknown id gives Nothing rather than an exception or an empty book.
        Assert.Null(gestorLlibre.DonaLlibresPerIdLlibre(9999))

        ' Modificat: el llibre es desa i els seus camps se substitueixen pels que porta.
        llegit.Estat = ObjecteAmbEstat.EnumEstat.Modificada
        ' The change is on the book itself (DOMINI) and on one of its fields, so one save must
        ' update both the book row and its fields.
        llegit.DOMINI = eTipusDomini.Universal
        llegit.LLIBRE_CLAU_VALOR.First(Function(cv) cv.CLAU = eCampLlibre.titol).VALOR = "Mecanoscrit"
        gestorLlibre.ActualitzaLlibres(PerJson(New List(Of LLIBRE) From {llegit}))
        llegit = gestorLlibre.DonaLlibresPerIdLlibre(llibres(1).ID_LLIBRE)
        Assert.Equal(CInt(eTipusDomini.Universal), llegit.DOMINI)
        Assert.Equal("Mecanoscrit", Valor(llegit, eCampLlibre.titol))
        ' After the update there are still seven fields, not fourteen, so the old field rows were
        ' not left next to the new ones.
        Assert.Equal(7, llegit.LLIBRE_CLAU_VALOR.Count)

        gestorLlibre.EsborraPerIdLlibre(llibres(0).ID_LLIBRE)
        ' Deleting an id that does not exist must not throw.
        gestorLlibre.EsborraPerIdLlibre(9999)
        Assert.Null(gestorLlibre.DonaLlibresPerIdLlibre(llibres(0).ID_LLIBRE))
        ' The id is copied into a plain local, so the query lambda compares against a simple
        ' variable.
        Dim esborrat As Long = llibres(0).ID_LLIBRE
        Using bd As New Contexte
            ' Deleting by id also removes the book's field rows. The seven rows left in the table
            ' are exactly those of the second book.
            Assert.Equal(0, bd.llibre_clau_valor.Count(Function(cv) cv.ID_LLIBRE = esborrat))
            Assert.Equal(7, bd.llibre_clau_valor.Count())
        End Using

        ' Esborrat amb els seus camps: el llibre i els camps desats se'n van, i no se'n torna a afegir cap.
        llegit = PerJson(gestorLlibre.DonaLlibresPerIdLlibre(llibres(1).ID_LLIBRE))
        ' The book is deleted through ActualitzaLlibres by its Estat, not through
        ' EsborraPerIdLlibre.
        llegit.Estat = ObjecteAmbEstat.EnumEstat.Esborrat
        gestorLlibre.ActualitzaLlibres(PerJson(New List(Of LLIBRE) From {llegit}))
        Assert.Null(gestorLlibre.DonaLlibresPerIdLlibre(llibres(1).ID_LLIBRE))
        Using bd As New Contexte
            ' No field rows remain at all: the fields sent with the deleted book were not inserted
            ' again.
            Assert.Equal(0, bd.llibre_clau_valor.Count())
        End Using
    End Sub

    ''' <summary>
    ''' Each case pairs a filter with the sorted ids it must return. Text criteria match substrings
    ''' without regard to case, for example "blanc" finds the title ending in "Blanc". Several
    ''' criteria combine with AND.
    ''' </summary>
    <Fact>
    Public Sub ElsLlibresEsTrobenPerCadaCriteriDelFiltre()
        BaseDadesNova()
        Dim llibres = DesaLlibres()
        Dim primer As Long = llibres(0).ID_LLIBRE, segon As Long = llibres(1).ID_LLIBRE
        Dim casos As New List(Of Tuple(Of FiltreDadesLlibres, Long()))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.signatura = "002"}, {segon}))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.titol = "blanc"}, {primer}))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.nomAutor = "Pedrolo"}, {segon}))
        ' The surname criterion matches inside the nomAutor value, since the books store the whole
        ' author name in that one field.
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.cognomsAutor = "Martorell"}, {primer}))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.tema = "ficció"}, {segon}))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.ISBN = "84-1"}, {primer}))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.ISSN = "4321"}, {segon}))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.llocPublicacio = "València"}, {primer}))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.tipusPublicacio = eTipusPublicacio.SuportDigital}, {segon}))
        ' "o" appears in both titles, so only the author criterion separates them: one hit.
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.titol = "o", .nomAutor = "Joanot"}, {primer}))
        ' Each criterion alone matches a different book, so the AND of the two gives no books, as
        ' an empty list.
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.titol = "Tirant", .nomAutor = "Pedrolo"}, New Long() {}))
        casos.Add(Tuple.Create(New FiltreDadesLlibres With {.signatura = "SIG"}, {primer, segon}))
        For Each cas In casos
            Dim trobats As List(Of LLIBRE) = PerJson(gestorLlibre.DonaLlibresPerFiltre(PerJson(cas.Item1)))
            Assert.Equal(cas.Item2, trobats.Select(Function(l) l.ID_LLIBRE).OrderBy(Function(id) id).ToArray())
            ' Each hit comes with all seven fields, not only the ones that matched.
            Assert.All(trobats, Sub(l) Assert.Equal(7, l.LLIBRE_CLAU_VALOR.Count))
        Next
    End Sub

    ''' <summary>
    ''' Covers people: saving, lookup by NIF, search by NIF, name and surname, login, update, and
    ''' deletion mixed with an insert in the same list.
    ''' </summary>
    <Fact>
    Public Sub UnaPersonaEsDesaEsTrobaEntraEsModificaIEsEsborra()
        BaseDadesNova()
        gestorPersona.ActualitzaPersones(PerJson(New List(Of PERSONA) From {
            New PERSONA With {.NIF_PASS = "A00000001", .MOT_PASS = "123456", .ROL = eTipusUsuari.Registrat, .NOM = "MARTA", .COGNOMS = "SERRA VIDAL", .TELEFON = 932221100, .CP = 8013, .Estat = ObjecteAmbEstat.EnumEstat.Nou},
            New PERSONA With {.NIF_PASS = "B00000002", .MOT_PASS = "abc", .ROL = eTipusUsuari.Documentalista, .NOM = "JORDI", .COGNOMS = "PUIG FONT", .Estat = ObjecteAmbEstat.EnumEstat.Nou}}))

        Dim marta As PERSONA = PerJson(gestorPersona.DonaPersonaPerId("A00000001"))
        Assert.Equal("SERRA VIDAL", marta.COGNOMS)
        ' The phone number comes back whole as a Long after the JSON round trip.
        Assert.Equal(932221100L, marta.TELEFON)
        Assert.Null(gestorPersona.DonaPersonaPerId("Z99"))

        ' Arguments are NIF, name and surname, each matched as a substring; "ART" falls inside the
        ' first person's name. An empty argument puts no limit on that field, so three empty ones
        ' return both people.
        Assert.Equal({"A00000001"}, gestorPersona.DonaPersonesPerIdNomCognom("", "ART", "").Select(Function(p) p.NIF_PASS))
        Assert.Equal({"B00000002"}, gestorPersona.DonaPersonesPerIdNomCognom("", "", "FONT").Select(Function(p) p.NIF_PASS))
        Assert.Equal({"B00000002"}, gestorPersona.DonaPersonesPerIdNomCognom("0002", "JOR", "PUIG").Select(Function(p) p.NIF_PASS))
        Assert.Equal(2, gestorPersona.DonaPersonesPerIdNomCognom("", "", "").Count)
        ' Name and surname must both match the same person. Here each matches a different person,
        ' so the result is empty.
        Assert.Empty(gestorPersona.DonaPersonesPerIdNomCognom("", "MARTA", "PUIG"))

        ' Login takes the password first and the NIF second, and returns a list. A wrong password
        ' gives Nothing, not an empty list.
        Assert.Equal("MARTA", PerJson(gestorPersona.DonaPersonesPerLogin("123456", "A00000001")).Single().NOM)
        Assert.Null(gestorPersona.DonaPersonesPerLogin("654321", "A00000001"))

        marta.NOM = "MARTA M."
        marta.Estat = ObjecteAmbEstat.EnumEstat.Modificat
        gestorPersona.ActualitzaPersones(PerJson(New List(Of PERSONA) From {marta}))
        Assert.Equal("MARTA M.", gestorPersona.DonaPersonaPerId("A00000001").NOM)

        ' L'escriptori marca Eliminat; gestorPersona llegeix Borrat. Les persones que la segueixen a la llista també es desen.
        marta.Estat = ObjecteAmbEstat.EnumEstat.Eliminat
        ' The person marked Eliminat goes first and a new person follows, so the deletion must not
        ' stop the rest of the list from being saved.
        gestorPersona.ActualitzaPersones(PerJson(New List(Of PERSONA) From {marta,
            New PERSONA With {.NIF_PASS = "C00000003", .MOT_PASS = "c", .ROL = 1, .NOM = "PERE", .COGNOMS = "ROCA", .Estat = ObjecteAmbEstat.EnumEstat.Nou}}))
        Assert.Null(gestorPersona.DonaPersonaPerId("A00000001"))
        Assert.NotNull(gestorPersona.DonaPersonaPerId("B00000002"))
        Assert.Equal("PERE", gestorPersona.DonaPersonaPerId("C00000003").NOM)
    End Sub

    ''' <summary>
    ''' Covers loans: ids, reads with their person, every filter criterion, pending loans per book,
    ''' return of a loan, and deletion with a new loan in the same call.
    ''' </summary>
    <Fact>
    Public Sub ElsPrestecsEsDesenEsCerquenEsTornenIEsEsborren()
        BaseDadesNova()
        Dim llibres = DesaLlibres()
        gestorPersona.ActualitzaPersones(PerJson(New List(Of PERSONA) From {
            New PERSONA With {.NIF_PASS = "A00000001", .MOT_PASS = "1", .ROL = 1, .NOM = "MARTA", .COGNOMS = "SERRA", .Estat = ObjecteAmbEstat.EnumEstat.Nou},
            New PERSONA With {.NIF_PASS = "B00000002", .MOT_PASS = "2", .ROL = 1, .NOM = "JORDI", .COGNOMS = "PUIG", .Estat = ObjecteAmbEstat.EnumEstat.Nou}}))
        ' The loan date carries a 10:00 time, so the read-back check also shows that the time
        ' survives the save.
        Dim avui As Date = Date.Today.AddHours(10)
        ' 1: Marta, primer llibre, fa 20 dies, pendent; 2: Jordi, segon llibre, fa 2 dies, pendent; 3: Marta, segon llibre, fa 30 dies, tornat.
        gestorPrestec.ActualitzaPrestec(PerJson(New List(Of PRESTEC) From {
            New PRESTEC With {.ID_PRESTEC = -1, .NIF_PASS = "A00000001", .ID_LLIBRE = llibres(0).ID_LLIBRE, .DATA_PRESTEC = avui.AddDays(-20), .COMENTARIS = "u"},
            New PRESTEC With {.ID_PRESTEC = -1, .NIF_PASS = "B00000002", .ID_LLIBRE = llibres(1).ID_LLIBRE, .DATA_PRESTEC = avui.AddDays(-2), .COMENTARIS = "dos"},
            New PRESTEC With {.ID_PRESTEC = -1, .NIF_PASS = "A00000001", .ID_LLIBRE = llibres(1).ID_LLIBRE, .DATA_PRESTEC = avui.AddDays(-30), .DATA_TORNADA = avui.AddDays(-25), .COMENTARIS = "tres"}}))
        ' On a fresh database the three loans get ids 1, 2 and 3 in list order. DonaPrestecs
        ' returns one loan, not a list.
        Dim ids As Long() = Enumerable.Range(0, 3).Select(Function(i) gestorPrestec.DonaPrestecs(i + 1).ID_PRESTEC).ToArray()
        Assert.Equal(New Long() {1, 2, 3}, ids)
        Assert.Equal("dos", PerJson(gestorPrestec.DonaPrestecs(2)).COMENTARIS)
        Assert.Null(gestorPrestec.DonaPrestecs(99))
        ' Reading by loan id returns a list with the person loaded, so segon.PERSONA is filled.
        Dim segon As PRESTEC = PerJson(gestorPrestec.DonaPrestecsPerIdPrestec(2)).Single()
        Assert.Equal("JORDI", segon.PERSONA.NOM)
        Assert.Equal(avui.AddDays(-2), segon.DATA_PRESTEC)
        Assert.Null(segon.DATA_TORNADA)
        Assert.Null(gestorPrestec.DonaPrestecsPerIdPrestec(99))

        ' Dates are passed as "yyyy-MM-dd" strings, and an empty string means no limit. The helper
        ' also checks that each loan comes with its book and all seven of the book's fields, then
        ' returns the loan ids sorted.
        Dim cerca = Function(ini As String, fi As String, estat As eEstatPrestec, nif As String, nom As String, cognom As String, filtre As FiltreDadesLlibres) As Long()
                        Dim trobats As List(Of PRESTEC) = PerJson(gestorPrestec.DonaPrestecsPerFiltres(ini, fi, CInt(estat), nif, nom, cognom, PerJson(filtre)))
                        Assert.All(trobats, Sub(p) Assert.Equal(7, p.LLIBRE.LLIBRE_CLAU_VALOR.Count))
                        Return trobats.Select(Function(p) p.ID_PRESTEC).OrderBy(Function(id) id).ToArray()
                    End Function
        Dim cap As New FiltreDadesLlibres
        Dim ara As String = avui.ToString("yyyy-MM-dd")
        Assert.Equal(New Long() {1, 2, 3}, cerca("", "", eEstatPrestec.Tots, "", "", "", cap))
        ' The range runs from 21 days ago to today. Loans made 20 and 2 days ago fall inside it,
        ' and the one made 30 days ago does not. The range is tested on the loan date, whatever
        ' the return date.
        Assert.Equal(New Long() {1, 2}, cerca(avui.AddDays(-21).ToString("yyyy-MM-dd"), ara, eEstatPrestec.Tots, "", "", "", cap))
        ' From 25 to 10 days ago only the 20-day loan fits. Loan 3 was returned 25 days ago, but
        ' it was lent 30 days ago, so it stays out.
        Assert.Equal(New Long() {1}, cerca(avui.AddDays(-25).ToString("yyyy-MM-dd"), avui.AddDays(-10).ToString("yyyy-MM-dd"), eEstatPrestec.Tots, "", "", "", cap))
        Assert.Equal(New Long() {1, 2}, cerca("", "", eEstatPrestec.Pendents, "", "", "", cap))
        Assert.Equal(New Long() {3}, cerca("", "", eEstatPrestec.Finalitzats, "", "", "", cap))
        ' Both loans 1 and 2 are pending, but only the one lent 20 days ago counts. The one lent 2
        ' days ago does not.
        Assert.Equal(New Long() {1}, cerca("", "", eEstatPrestec.Pendents15dies, "", "", "", cap))
        Assert.Equal(New Long() {1, 3}, cerca("", "", eEstatPrestec.Tots, "0001", "", "", cap))
        Assert.Equal(New Long() {2}, cerca("", "", eEstatPrestec.Tots, "", "ORD", "", cap))
        Assert.Equal(New Long() {1, 3}, cerca("", "", eEstatPrestec.Tots, "", "", "SERR", cap))
        ' The loan, person and book criteria all combine: returned, NIF containing "A0", name
        ' containing "MAR", and the second book's title leave only loan 3.
        Assert.Equal(New Long() {3}, cerca("", "", eEstatPrestec.Finalitzats, "A0", "MAR", "", New FiltreDadesLlibres With {.titol = "Mecanoscrit"}))
        Assert.Equal(New Long() {2, 3}, cerca("", "", eEstatPrestec.Tots, "", "", "", New FiltreDadesLlibres With {.nomAutor = "Pedrolo", .tipusPublicacio = eTipusPublicacio.SuportDigital}))
        ' No match gives an empty list, unlike the per-book reads, which give Nothing.
        Assert.Empty(cerca("", "", eEstatPrestec.Tots, "", "ZZZ", "", cap))

        ' This method takes the book id as a Decimal, hence CDec. Of the second book's two loans
        ' only the unreturned one is pending.
        Assert.Equal({2L}, PerJson(gestorPrestec.DonaPrestecsPendentsPerIdLlibre(CDec(llibres(1).ID_LLIBRE))).Select(Function(p) p.ID_PRESTEC))
        Assert.Equal({2L, 3L}, PerJson(gestorPrestec.DonaPrestecsPerIdLlibre(llibres(1).ID_LLIBRE)).Select(Function(p) p.ID_PRESTEC).OrderBy(Function(id) id))
        Assert.Null(gestorPrestec.DonaPrestecsPerIdLlibre(9999))

        ' Es torna el segon préstec: ja no és pendent.
        segon.DATA_TORNADA = avui
        ' The loan is saved with a return date and without its Estat being set, and the return
        ' date is still stored.
        gestorPrestec.ActualitzaPrestec(PerJson(New List(Of PRESTEC) From {segon}))
        Assert.Equal(avui, gestorPrestec.DonaPrestecs(2).DATA_TORNADA.Value)
        ' With no pending loan left for the book, the result is Nothing, not an empty list.
        Assert.Null(gestorPrestec.DonaPrestecsPendentsPerIdLlibre(CDec(llibres(1).ID_LLIBRE)))
        Assert.Equal(New Long() {2, 3}, cerca("", "", eEstatPrestec.Finalitzats, "", "", "", cap))

        ' L'escriptori marca Esborrat; gestorPrestec llegeix ObjecteEliminat. Un préstec nou marcat Esborrat no es desa,
        ' i els que segueixen un d'esborrat a la llista també es desen.
        Dim tercer As PRESTEC = PerJson(gestorPrestec.DonaPrestecsPerIdPrestec(3)).Single()
        tercer.Estat = ObjecteAmbEstat.EnumEstat.Esborrat
        gestorPrestec.ActualitzaPrestec(PerJson(New List(Of PRESTEC) From {
            New PRESTEC With {.ID_PRESTEC = -1, .NIF_PASS = "B00000002", .ID_LLIBRE = llibres(0).ID_LLIBRE, .DATA_PRESTEC = avui, .Estat = ObjecteAmbEstat.EnumEstat.Esborrat},
            tercer,
            New PRESTEC With {.ID_PRESTEC = -1, .NIF_PASS = "B00000002", .ID_LLIBRE = llibres(0).ID_LLIBRE, .DATA_PRESTEC = avui, .COMENTARIS = "quatre"}}))
        ' The read loan marked Esborrat is deleted. The new loan saved after it in the same list
        ' gets id 4.
        Assert.Null(gestorPrestec.DonaPrestecs(3))
        Assert.Equal(New Long() {1, 2, 4}, cerca("", "", eEstatPrestec.Tots, "", "", "", cap))
        Assert.Equal("quatre", gestorPrestec.DonaPrestecs(4).COMENTARIS)
    End Sub

End Class
