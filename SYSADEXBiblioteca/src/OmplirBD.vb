' Seeds the library database with sample data through the business-layer classes. When
' InserirDadesMassives is set, omplirBBDD adds nine readers, then nine books, then five loans, and
' AfegirAdmin adds a single administrator whenever it is called. Each book's fields come from the
' field and subfield metadata dataset, which afegirLlibre walks to build key/value rows. Fields
' that have subfields go through AfegirFilaLlibre and CrearXmlCampoValor, which turn "$"-separated
' text into XML. The Persones and Llibres fields are created on first use and then reused, while
' person lookups and loans create a new business object on every call.
Imports System.IO
Imports SYSADEX.Datasets
Imports System.Linq
Imports System.Windows
Imports SYSADEX.Model
Imports SYSADEX.InterficieNegoci

Public Class OmplirBD

    ' Aquesta classe es utlitzada per ficar una serie de dades a la base de dades 

    Public InserirDadesMassives As Boolean = False


#Region "accessos a logica negoci"
    ''' <summary>
    ''' Created on first use by AfegirAdmin or omplirUsuaris and shared between them after that.
    ''' </summary>
    Private Persones As SYSADEX.InterficieNegoci.clsPersones
    ''' <summary>
    ''' Created on the first pass of omplirLlibres and reused for the remaining books.
    ''' </summary>
    Private Llibres As SYSADEX.InterficieNegoci.clsLlibres
    Private Prestecs As SYSADEX.InterficieNegoci.clsPrestecs

#End Region

    Sub New()

    End Sub

    ''' <summary>
    ''' Runs the three seeding steps in the order readers, books, loans. Any exception is logged and
    ''' not rethrown, so a failure in one step skips the steps after it and never reaches the
    ''' caller.
    ''' </summary>
    Public Sub omplirBBDD()
        Try

            If (InserirDadesMassives = True) Then
                omplirUsuaris()
                omplirLlibres()
                omplirPrestecs()
            End If
        Catch ex As Exception
            Call Utils.escriureLog(ex.ToString())

        End Try
    End Sub

    ''' <summary>
    ''' Looks up one person by NIF with a new business object each time; errors are logged and
    ''' rethrown. omplirUsuaris reads a Nothing result as "not stored yet".
    ''' </summary>
    Public Function DonaPersonaperID(ByVal NIF As String) As SYSADEX.Model.PERSONA
        Dim wsPersona As New SYSADEX.InterficieNegoci.clsPersones
        Try

            Return wsPersona.DonaPersonaPerId(NIF)
        Catch ex As Exception
            Call Utils.escriureLog(ex.ToString())
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Saves one reader with ROL 0, using the given NIF in upper case and the password of the
    ''' MOT_PASS_ADMIN setting.
    ''' </summary>
    Public Sub AfegirAdmin(ByVal NIF As String)
        Try

            Dim lsPersones As New List(Of SYSADEX.Model.PERSONA)

            Dim elem As New SYSADEX.Model.PERSONA()
            elem.ADRECA = "Carrer SYSADEX numero 10".ToUpper()
            elem.COGNOMS = "Serra Vidal".ToUpper()
            elem.CP = 2013
            elem.MOT_PASS = My.Settings.MOT_PASS_ADMIN
            elem.EMAIL = "admin@biblioteca.example".ToUpper()
            elem.NIF_PASS = NIF.ToUpper()
            elem.ROL = eTipusUsuari.Documentalista
            elem.NOM = "Marta".ToUpper()
            elem.TELEFON = 932221100
            lsPersones.Add(elem)

            ' The shared business object is only created if omplirUsuaris or an earlier call has
            ' not already made it.
            If Persones Is Nothing Then
                Persones = New SYSADEX.InterficieNegoci.clsPersones
            End If

            Persones.ActualitzaPersones(lsPersones)
        Catch ex As Exception
            Call Utils.escriureLog(ex.ToString())
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Adds readers 1 to 9, saving each one in its own one-element list. NIF_PASS is "A0000000"
    ''' followed by the counter, so i = 3 gives A00000003. A reader whose NIF is already found is
    ''' skipped, so running the seed again does not save that reader a second time.
    ''' </summary>
    Private Sub omplirUsuaris()
        For i As Integer = 1 To 9 Step 1
            Dim lsPersones As New List(Of SYSADEX.Model.PERSONA)

            Dim elem As New SYSADEX.Model.PERSONA()
            elem.ADRECA = "Carrer usuari registrat " + i.ToString().ToUpper()

            Dim coNom As String = "Cognom1" + i.ToString()
            coNom = coNom + " " + "Cognom2" + i.ToString()
            elem.COGNOMS = coNom.ToUpper()

            elem.CP = i
            elem.MOT_PASS = "123456"
            elem.EMAIL = i.ToString() + "@gmail.com".ToUpper()
            elem.NIF_PASS = "A0000000" + i.ToString()
            elem.ROL = eTipusUsuari.Registrat
            elem.NOM = "Nom usuari" + i.ToString().ToUpper()
            elem.TELEFON = "93222000" + i.ToString()
            elem.Estat = SYSADEX.Model.ObjecteAmbEstat.EnumEstat.Inserit
            Dim personaExistent As SYSADEX.Model.PERSONA = DonaPersonaperID(elem.NIF_PASS)
            If personaExistent Is Nothing Then
                lsPersones.Add(elem)
                If Persones Is Nothing Then
                    Persones = New SYSADEX.InterficieNegoci.clsPersones
                End If

                Persones.ActualitzaPersones(lsPersones)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Adds books 1 to 9 and saves each in a separate call. Odd counters get the Universal domain
    ''' and even ones get Privat; for example, i = 4 is Privat.
    ''' </summary>
    Private Sub omplirLlibres()
        For i As Integer = 1 To 9 Step 1
            Dim llista As New List(Of SYSADEX.Model.LLIBRE)
            Dim elem As New SYSADEX.Model.LLIBRE()
            elem.ID_LLIBRE = -1
            elem.TIPUS = eTipusPublicacio.Llibre  ''1 element imprès
            elem.Estat = SYSADEX.Model.ObjecteAmbEstat.EnumEstat.Inserit
            If (i Mod 2 = 0) Then
                elem.DOMINI = eTipusDomini.Privat
            Else
                elem.DOMINI = eTipusDomini.Universal
            End If
            ' Fills elem's key/value rows from the metadata before elem goes into the list that is
            ' saved.
            afegirLlibre(llista, elem, i.ToString())


            llista.Add(elem)

            If Llibres Is Nothing Then Llibres = New SYSADEX.InterficieNegoci.clsLlibres()

            Llibres.ActualitzaLlibres(llista)


        Next
    End Sub

    ''' <summary>
    ''' Builds one key/value row for every field in the metadata dataset and attaches it to llibre.
    ''' The counter i is used as a suffix so that each book's values differ. The metadata stream is
    ''' read again for every book.
    ''' </summary>
    Private Sub afegirLlibre(ByRef llista As List(Of SYSADEX.Model.LLIBRE), ByRef llibre As Model.LLIBRE, ByVal i As String)
        ''creem tots els llibres per entrar a la bbdd


        ' un cop establert el datset amb subcamps, afegim l'element de llibre corresponent al marc
        Dim ds As DSTCampsSysadexLlibre = New DSTCampsSysadexLlibre()
        Using metadades As System.IO.Stream = GetMetadadesCampsSYSADEXLlibre()
            ds.ReadXml(metadades)
        End Using

        ' fem un bucle pels camps del marc del libre
        For Each itmFila As DSTCampsSysadexLlibre.CAMPS_SYSADEXLlibreRow In ds.CAMPS_SYSADEXLlibre


            Dim filallibre As New SYSADEX.Model.LLIBRE_CLAU_VALOR
            filallibre.ID_LLIBRE = -1
            filallibre.CLAU = itmFila.NUM_CAMP

            Dim valor As String = ""
            ' The entry-date field gets today's date as yyyyMMdd, with month and day padded to two
            ' digits, so month 3 and day 5 end in 0305. Every other field without subfields gets
            ' its description, then "-", then i.
            If (filallibre.CLAU = TransformadorDadesLlibres.CAMP_DATA_ENTRADA) Then ' camp data
                valor = Now.Year.ToString().PadLeft(4, "0") + Now.Month.ToString().PadLeft(2, "0") + Now.Day.ToString().PadLeft(2, "0")
            Else
                valor = itmFila.DESCRIPCIO + "-" + i

            End If
            ' miram si existeixen subcamps per aquest camp i afegir-la
            Dim existeixSubcamp As Boolean = False
            ' Each matching subfield appends "$", its code, its description, "-" and i. A field
            ' with two subfields therefore holds two "$" segments, in dataset order.
            For Each filaSubcamp As DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow In ds.SUBCAMPS_SYSADEXLlibre
                If (itmFila.NUM_CAMP = filaSubcamp.NUM_CAMP) Then
                    With filallibre
                        .VALOR = .VALOR + "$" + filaSubcamp.SUBCAMP + filaSubcamp.DESCRIPCIO + "-" + i

                    End With
                    existeixSubcamp = True
                End If
            Next
            ' Fields with subfields go through AfegirFilaLlibre, which turns the "$" text into XML.
            If Not existeixSubcamp Then
                filallibre.VALOR = valor


                llibre.LLIBRE_CLAU_VALOR.Add(filallibre)

            Else
                ' Passing Nothing as the subfield row makes AfegirFilaLlibre wrap the text in XML,
                ' keyed by the field number, and add the row to the book.
                AfegirFilaLlibre(llibre, Nothing, filallibre, True, filallibre.VALOR, filallibre.CLAU)

            End If

        Next
    End Sub

    ''' <summary>
    ''' With no subfield row, it converts valorClauValor to XML and appends nouCamp. With a row, it
    ''' keeps the raw value and copies it onto existing rows that share CLAU and ID_LLIBRE,
    ''' appending nouCamp only when such a row was found.
    ''' </summary>
    Private Sub AfegirFilaLlibre(ByRef llibre As SYSADEX.Model.LLIBRE, ByRef filaSubCampsMarc As SYSADEX.Datasets.DSTCampsSysadexLlibre.SUBCAMPS_SYSADEXLlibreRow, ByVal nouCamp As SYSADEX.Model.LLIBRE_CLAU_VALOR, ByVal afegirControl As Boolean, ByVal valorClauValor As String,
                               ByVal ValorCodigo As String)
        If String.IsNullOrEmpty(valorClauValor) Then
            afegirControl = False
        End If

        If filaSubCampsMarc Is Nothing Then
            nouCamp.VALOR = CrearXmlCampoValor(ValorCodigo, valorClauValor)
            llibre.LLIBRE_CLAU_VALOR.Add(nouCamp)

        Else
            nouCamp.VALOR = valorClauValor
            Dim trobat As Boolean = False
            ' sub camps
            For Each itm As SYSADEX.Model.LLIBRE_CLAU_VALOR In llibre.LLIBRE_CLAU_VALOR
                If itm.CLAU = nouCamp.CLAU AndAlso itm.ID_LLIBRE = nouCamp.ID_LLIBRE Then
                    itm.VALOR = nouCamp.VALOR
                    trobat = True
                End If
            Next

            If trobat Then
                llibre.LLIBRE_CLAU_VALOR.Add(nouCamp)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Starts a GestorXML document with clau and adds one node for each "$" segment. The node is
    ''' named by the segment's first letter, checked without regard to case: A to F keep their
    ''' letter and Z becomes Mine, and that letter is removed from the text. Segments starting with
    ''' any other character are dropped, including the empty one before a leading "$". Text with no
    ''' "$" becomes a single A node. Example: "$aTitol-3$bAutor-3" gives A = Titol-3 and B =
    ''' Autor-3.
    ''' </summary>
    Private Function CrearXmlCampoValor(ByVal clau As String, ByVal subitems As String) As String
        Dim gestorXml As New GestorXML
        gestorXml.CrearXML(clau)

        If subitems.ToUpper().Contains("$") Then
            Dim itms() As String = subitems.Split("$")
            For Each itm As String In itms
                If (itm.ToUpper().StartsWith("A")) Then
                    itm = itm.Remove(0, 1)
                    gestorXml.CrearNodo("A", itm)

                ElseIf (itm.ToUpper().StartsWith("B")) Then
                    itm = itm.Remove(0, 1)
                    gestorXml.CrearNodo("B", itm)
                ElseIf (itm.ToUpper().StartsWith("C")) Then
                    itm = itm.Remove(0, 1)
                    gestorXml.CrearNodo("C", itm)
                ElseIf (itm.ToUpper().StartsWith("D")) Then
                    itm = itm.Remove(0, 1)
                    gestorXml.CrearNodo("D", itm)
                ElseIf (itm.ToUpper().StartsWith("E")) Then
                    itm = itm.Remove(0, 1)
                    gestorXml.CrearNodo("E", itm)
                ElseIf (itm.ToUpper().StartsWith("F")) Then
                    itm = itm.Remove(0, 1)
                    gestorXml.CrearNodo("F", itm)
                ElseIf (itm.ToUpper().StartsWith("Z")) Then
                    itm = itm.Remove(0, 1)
                    gestorXml.CrearNodo("Mine", itm)
                End If
            Next
        Else
            gestorXml.CrearNodo("A", subitems)
        End If

        Return gestorXml.ObtenerXML()
    End Function

    Private Function GetMetadadesCampsSYSADEXLlibre() As System.IO.Stream
        Return SYSADEX.Datasets.TransformadorDadesLlibres.GetMetadadesCampsSYSADEXLlibre()
    End Function

    ''' <summary>
    ''' Creates five loans on books 1 to 4; two of them use book 4.
    ''' </summary>
    Private Sub omplirPrestecs()

        ' prestecs tancats ben retornats
        creaPrestec("A00000000", 1, Now, Now, "RETORNAT EN BON ESTAT")
        ' prestecs oberts ben retornats 
        creaPrestec("A00000001", 2, Now.AddDays(-2), Nothing, "PRESTAT EN BON ESTAT")
        creaPrestec("A00000002", 3, Now.AddDays(-10), Nothing, "PRESTAT EN BON ESTAT")
        ' prestecs oberts amb alguna anomalia
        creaPrestec("A00000003", 4, Now.AddDays(-15), Nothing, "---")
        creaPrestec("A00000004", 4, Now.AddDays(-20), Nothing, "------")

    End Sub

    ''' <summary>
    ''' Saves one loan with a new business object, with the loan id set to -1. datafi may be
    ''' Nothing, which leaves DATA_TORNADA empty.
    ''' </summary>
    Private Sub creaPrestec(ByVal nif As String, ByVal idllibre As Integer, ByVal dataini As DateTime, ByVal datafi As DateTime?, ByVal comentaris As String)
        Dim localPrestec As New SYSADEX.Model.PRESTEC()
        Dim lsPrestecs As New List(Of SYSADEX.Model.PRESTEC)
        Dim wsPrestec As New SYSADEX.InterficieNegoci.clsPrestecs

        localPrestec.ID_PRESTEC = -1
        localPrestec.ID_LLIBRE = idllibre
        localPrestec.NIF_PASS = nif
        localPrestec.DATA_PRESTEC = dataini
        localPrestec.DATA_TORNADA = datafi
        localPrestec.COMENTARIS = comentaris
        lsPrestecs.Add(localPrestec)
        If wsPrestec Is Nothing Then wsPrestec = New SYSADEX.InterficieNegoci.clsPrestecs

        Try
            wsPrestec.ActualitzaPrestec(lsPrestecs)
        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class
