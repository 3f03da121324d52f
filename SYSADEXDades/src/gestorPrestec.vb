' Loads and saves PRESTEC loan records through the Contexte database context, and each method
' opens its own context. Lookups by loan id or book id use LINQ with persona and llibre included,
' and they return Nothing rather than an empty list when no row matches. The filtered search
' builds raw SQL text in which each user value becomes a {n} placeholder, where n is that value's
' position in a shared parameter list, so the order of AfegeixParametre calls must match the order
' of values. The rows it finds are then reloaded one by one by id. Updates either delete a loan,
' attach it as modified, or pass it to the context's own update helpers.
Imports SYSADEX.Model
Imports SYSADEX.Datasets

Public Class gestorPrestec

    ''' <summary>
    ''' Looks up one loan by id without loading its person or book. Count runs one query and ToList
    ''' runs a second, and Nothing is returned when the id has no row.
    ''' </summary>
    Public Shared Function DonaPrestecs(ByVal P_ID_PRESTEC As Long) As PRESTEC
        Using bd As New Contexte
            Dim query = (From prestec As PRESTEC In bd.prestec
                        Where prestec.ID_PRESTEC = P_ID_PRESTEC
                        Select prestec)
            If query.Count > 0 Then
                Return query.ToList()(0)
            End If
            Return Nothing
        End Using
    End Function

    ''' <summary>
    ''' A text argument that is empty or Nothing adds no condition. filtreLlibres is read field by
    ''' field, so it must not be Nothing. The returned loans carry persona and llibre from
    ''' DonaPrestecPerIdPrestec, and then LLIBRE is overwritten with the result of gestorLlibre.
    ''' </summary>
    Public Shared Function DonaPrestecsPerFiltres(ByVal dP_DATA_PRESTEC_INI As String, ByVal dP_DATA_PRESTEC_FI As String, ByVal estatPrestec As String, ByVal sP_NIF_PASS As String, ByVal sP_NOM As String, ByVal sP_COGNOM As String, filtreLlibres As FiltreDadesLlibres) As List(Of PRESTEC)

        Dim sqlQuery As String = String.Empty
        Dim SQLpersones As String = String.Empty
        Dim sqlselectLlibresIds As String = String.Empty
        Dim estat As eEstatPrestec
        ' Holds values in the order their {n} placeholders were issued. It is passed to SqlQuery,
        ' which binds {0}, {1} and so on to these positions.
        Dim parametres As New List(Of Object)
        ' WHERE 1 = 1 lets every later condition begin with AND, whether or not one came before
        ' it. The other two conditions join each loan to its book and its person.
        sqlQuery += " SELECT ID_PRESTEC, PRESTEC.NIF_PASS, PRESTEC.ID_LLIBRE, DATA_PRESTEC, " &
                                     " DATA_TORNADA,  " &
                                      " COMENTARIS, " &
                                    " LLIBRE.*, persona.* " &
                             " FROM PRESTEC, LLIBRE, persona " &
                             " WHERE 1 = 1 " &
                             " and PRESTEC.ID_LLIBRE = LLIBRE.ID_LLIBRE " &
                             " and PRESTEC.NIF_PASS = PERSONA.NIF_PASS " & vbCrLf
        If Not String.IsNullOrEmpty(dP_DATA_PRESTEC_INI) Then
            ' Both date bounds are inclusive and are sent as the caller's strings, so converting
            ' them is left to the database. When both dates are given they take {0} and {1}.
            sqlQuery += " AND DATA_PRESTEC >= " + AfegeixParametre(parametres, dP_DATA_PRESTEC_INI)
        End If
        If Not String.IsNullOrEmpty(dP_DATA_PRESTEC_FI) Then
            sqlQuery += " AND DATA_PRESTEC <= " + AfegeixParametre(parametres, dP_DATA_PRESTEC_FI)
        End If
        ' The state code maps as follows: 1 keeps loans with no return date, 2 keeps returned
        ' loans, 3 keeps unreturned loans dated more than 15 days before today, and 0 or any other
        ' text adds no state condition.
        If estatPrestec = "2" Then
            estat = eEstatPrestec.PrestecsTornats
        ElseIf estatPrestec = "1" Then
            estat = eEstatPrestec.PrestecsCaducatsINOTornats
        ElseIf estatPrestec = "3" Then
            estat = eEstatPrestec.PrestecsCaducats
        ElseIf estatPrestec = "0" Then
            estat = eEstatPrestec.PrestecsTots
        Else
            estat = eEstatPrestec.PrestecsTots
        End If
        Select Case estat
            Case eEstatPrestec.PrestecsCaducatsINOTornats
                sqlQuery += " AND DATA_TORNADA IS NULL"
            Case eEstatPrestec.PrestecsTornats
                sqlQuery += " AND DATA_TORNADA IS NOT NULL"
            Case eEstatPrestec.PrestecsCaducats
                ' Today is written as day/month/year without zero padding and is placed in the SQL
                ' as a literal, not as a parameter, so reading it as a date is left to the
                ' database.
                Dim dataFi As String = Now.Day.ToString & "/" & Now.Month.ToString & "/" & Now.Year.ToString
                ' DATEADD(D,-15, ...) moves that date back 15 days, so a loan qualifies only if it
                ' started before then and has no return date.
                sqlQuery += " AND DATA_TORNADA IS NULL AND DATA_PRESTEC < DATEADD(D,-15,  '" & dataFi & "') "
        End Select
        ' Person filters are collected separately and applied below as one subquery. Each one is a
        ' substring match, because the parameter is wrapped in % inside the SQL.
        If Not String.IsNullOrEmpty(sP_NIF_PASS) Then
            SQLpersones += " AND PERSONA.NIF_PASS LIKE '%' + " + AfegeixParametre(parametres, sP_NIF_PASS) + " + '%'"
        End If
        If Not String.IsNullOrEmpty(sP_NOM) Then
            SQLpersones += " AND PERSONA.NOM LIKE '%' + " + AfegeixParametre(parametres, sP_NOM) + " + '%'"
        End If
        If Not String.IsNullOrEmpty(sP_COGNOM) Then
            SQLpersones += " AND PERSONA.COGNOMS LIKE  '%' + " + AfegeixParametre(parametres, sP_COGNOM) + " + '%'"
        End If

        If Not String.IsNullOrEmpty(SQLpersones) Then
            ' Example: with two dates and only sP_NOM given, this adds NIF_PASS IN (SELECT ...
            ' WHERE 1=1 AND PERSONA.NOM LIKE '%' + {2} + '%').
            sqlQuery += " AND PRESTEC.NIF_PASS IN (SELECT PERSONA.NIF_PASS FROM PERSONA WHERE 1=1" + SQLpersones + ")"
        End If
        ' This is called after the person filters, so the book placeholders continue the same
        ' numbering in the same list.
        sqlselectLlibresIds = ObtenirSelectFiltreDadesLlibres(filtreLlibres, "LLIBRE_CLAU_VALOR", parametres)
        If Not String.IsNullOrEmpty(sqlselectLlibresIds) Then
            sqlQuery += " AND PRESTEC.ID_LLIBRE IN (" + sqlselectLlibresIds + ")"
        End If

        Using bd As New Contexte()

            ' SqlQuery maps the columns onto PRESTEC. Each hit is then reloaded by id through
            ' DonaPrestecPerIdPrestec, which opens a fresh context per loan, so n hits cost n
            ' further loan lookups plus n book lookups.
            Dim prestecsTrobats = bd.prestec.SqlQuery(sqlQuery, parametres.ToArray())
            Dim llistaPrestecs As New List(Of PRESTEC)
            For Each prestecTrobat As PRESTEC In prestecsTrobats
                llistaPrestecs.Add(DonaPrestecPerIdPrestec(prestecTrobat.ID_PRESTEC))
            Next
            For Each p In llistaPrestecs
                p.LLIBRE = gestorLlibre.DonaLlibresPerIdLlibre(p.ID_LLIBRE)
            Next
            Return llistaPrestecs
        End Using
    End Function

    ''' <summary>
    ''' Returns the loans for one book with person and book included, also filtered on DATA_TORNADA
    ''' compared with Nothing. Returns Nothing when no loan matches.
    ''' </summary>
    Public Shared Function DonaPrestecsPendentsPerIdLlibre(ByVal idLlibre As Decimal) As List(Of PRESTEC)

        Using bd As New Contexte
            Dim query = (From prestec As PRESTEC In bd.prestec.Include("persona").Include("llibre")
                        Where prestec.ID_LLIBRE = idLlibre And prestec.DATA_TORNADA = Nothing
                       Select prestec)
            If query.Count > 0 Then
                Return query.ToList()
            End If
            Return Nothing
        End Using
    End Function
    ''' <summary>
    ''' Runs the same query as DonaPrestecPerIdPrestec but returns every match as a list, or Nothing
    ''' if there is none.
    ''' </summary>
    Public Shared Function DonaPrestecsPerIdPrestec(ByVal ID_PRESTEC As Long) As List(Of PRESTEC)

        Using bd As New Contexte
            Dim query = (From prestec As PRESTEC In bd.prestec.Include("persona").Include("llibre")
                        Where prestec.ID_PRESTEC = ID_PRESTEC
                       Select prestec)
            If query.Count > 0 Then
                Return query.ToList()
            End If
            Return Nothing
        End Using
    End Function
    ''' <summary>
    ''' Used by the filtered search and by ActualitzaPrestec. The result comes from its own context,
    ''' so no caller's context is tracking it.
    ''' </summary>
    Public Shared Function DonaPrestecPerIdPrestec(ByVal ID_PRESTEC As Long) As PRESTEC

        Using bd As New Contexte
            Dim query = (From prestec As PRESTEC In bd.prestec.Include("persona").Include("llibre")
                        Where prestec.ID_PRESTEC = ID_PRESTEC
                       Select prestec)
            If query.Count > 0 Then
                Return query.ToList()(0)
            End If
            Return Nothing
        End Using
    End Function
    ''' <summary>
    ''' Returns every loan of a book, whether returned or not. Compare
    ''' DonaPrestecsPendentsPerIdLlibre, which adds the DATA_TORNADA condition.
    ''' </summary>
    Public Shared Function DonaPrestecsPerIdLlibre(ByVal idLlibre As Long) As List(Of PRESTEC)

        Using bd As New Contexte
            Dim query = (From prestec As PRESTEC In bd.prestec.Include("persona").Include("llibre")
                        Where prestec.ID_LLIBRE = idLlibre
                       Select prestec)
            If query.Count > 0 Then
                Return query.ToList()
            End If
            Return Nothing
        End Using
    End Function

    ''' <summary>
    ''' Each loan is saved on its own, so a failure partway through leaves the earlier loans already
    ''' written. The exception is rethrown unchanged.
    ''' </summary>
    Public Shared Sub ActualitzaPrestec(prestecs As List(Of PRESTEC))
        Try
            Using bd As New Contexte
                For Each prestec In prestecs
                    Dim prestecExistent As PRESTEC = Nothing
                    ' An id of -1 marks a loan that is not yet stored, so no lookup is made and
                    ' the loan goes straight to ActualitzaEntitat.
                    If Not prestec.ID_PRESTEC = -1 Then
                        prestecExistent = DonaPrestecPerIdPrestec(prestec.ID_PRESTEC)
                    End If
                    ' Deletion needs both the deleted state and an existing row. A deleted loan
                    ' that is not found in the database falls through to the else branch.
                    If prestec.Estat = ObjecteAmbEstat.EnumEstat.ObjecteEliminat AndAlso prestecExistent IsNot Nothing Then
                        prestecExistent.Estat = ObjecteAmbEstat.EnumEstat.ObjecteEliminat
                        ' The incoming object is attached and removed, not prestecExistent,
                        ' because prestecExistent came from the context opened inside
                        ' DonaPrestecPerIdPrestec.
                        bd.prestec.Attach(prestec)
                        bd.Entry(prestec).State = EntityState.Deleted
                        bd.SaveChanges()
                        Continue For
                    Else
                        ' Loans not found in the database go through ActualitzaEntitat, which saves
                        ' none marked deleted. Found loans are attached and marked Modified, so every
                        ' column is written, and each one is saved on its own.
                        If prestecExistent Is Nothing Then
                            bd.ActualitzaEntitat(prestec)
                        Else
                            bd.prestec.Attach(prestec)
                            bd.Entry(prestec).State = EntityState.Modified
                            bd.SaveChanges()
                        End If
                    End If

                Next
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Public Shared Sub Actualitza(prestecs As List(Of PRESTEC), persones As List(Of PERSONA), llibres As List(Of LLIBRE), llibres_clau_valor As List(Of LLIBRE_CLAU_VALOR))
        Try
            Using bd As Contexte = New Contexte()
                ' Only the loan list is handed to the context's list update.
                bd.ActualitzaLlistaEntitat(prestecs)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Appends the value and returns its index as a placeholder. For example, with three values
    ''' already stored it adds the fourth and returns {3}.
    ''' </summary>
    Private Shared Function AfegeixParametre(parametres As List(Of Object), valor As Object) As String
        parametres.Add(valor)
        Return "{" & (parametres.Count - 1).ToString & "}"
    End Function

    ''' <summary>
    ''' Each filled field adds one SELECT of book ids from nomTaula whose CLAU equals that field's
    ''' enum number and whose VALOR contains the text. INTERSECT joins these SELECTs, so a book must
    ''' match every field. When no field is filled and the type is Tots, the result is empty and the
    ''' caller adds no book condition.
    ''' </summary>
    Private Shared Function ObtenirSelectFiltreDadesLlibres(filtre As FiltreDadesLlibres, nomTaula As String, parametres As List(Of Object)) As String
        Dim sqlSelectLlibres As New System.Text.StringBuilder
        Dim idCampLlibre As eCampLlibre
        If Not String.IsNullOrEmpty(filtre.signatura) Then
            idCampLlibre = eCampLlibre.signatura
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & CInt(idCampLlibre).ToString & " AND VALOR LIKE '%' + " & AfegeixParametre(parametres, filtre.signatura) & " + '%'")
        End If
        If Not String.IsNullOrEmpty(filtre.titol) Then
            idCampLlibre = eCampLlibre.titol
            ' INTERSECT goes only between SELECTs and never before the first one, which is decided
            ' by whether the builder already holds text.
            If sqlSelectLlibres.Length <> 0 Then sqlSelectLlibres.AppendLine("INTERSECT")
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & CInt(idCampLlibre).ToString & " AND VALOR LIKE '%' + " & AfegeixParametre(parametres, filtre.titol) & " + '%'")
        End If
        If Not String.IsNullOrEmpty(filtre.nomAutor) Then
            idCampLlibre = eCampLlibre.nomAutor
            If sqlSelectLlibres.Length <> 0 Then sqlSelectLlibres.AppendLine("INTERSECT")
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & CInt(idCampLlibre).ToString & " AND VALOR LIKE '%' + " & AfegeixParametre(parametres, filtre.nomAutor) & " + '%'")
        End If
        If Not String.IsNullOrEmpty(filtre.cognomsAutor) Then
            idCampLlibre = eCampLlibre.nomAutor
            If sqlSelectLlibres.Length <> 0 Then sqlSelectLlibres.AppendLine("INTERSECT")
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & CInt(idCampLlibre).ToString & " AND VALOR LIKE '%' + " & AfegeixParametre(parametres, filtre.cognomsAutor) & " + '%'")
        End If
        If Not String.IsNullOrEmpty(filtre.tema) Then
            idCampLlibre = eCampLlibre.tema
            If sqlSelectLlibres.Length <> 0 Then sqlSelectLlibres.AppendLine("INTERSECT")
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & CInt(idCampLlibre).ToString & " AND VALOR LIKE '%' + " & AfegeixParametre(parametres, filtre.tema) & " + '%'")
        End If
        If Not String.IsNullOrEmpty(filtre.ISBN) Then
            idCampLlibre = eCampLlibre.ISBN
            If sqlSelectLlibres.Length <> 0 Then sqlSelectLlibres.AppendLine("INTERSECT")
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & CInt(idCampLlibre).ToString & " AND VALOR LIKE '%' + " & AfegeixParametre(parametres, filtre.ISBN) & " + '%'")
        End If
        If Not String.IsNullOrEmpty(filtre.ISSN) Then
            idCampLlibre = eCampLlibre.ISSN
            If sqlSelectLlibres.Length <> 0 Then sqlSelectLlibres.AppendLine("INTERSECT")
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & CInt(idCampLlibre).ToString & " AND VALOR LIKE '%' + " & AfegeixParametre(parametres, filtre.ISSN) & " + '%'")
        End If
        If Not String.IsNullOrEmpty(filtre.llocPublicacio) Then
            idCampLlibre = eCampLlibre.lloc
            If sqlSelectLlibres.Length <> 0 Then sqlSelectLlibres.AppendLine("INTERSECT")
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & CInt(idCampLlibre).ToString & " AND VALOR LIKE '%' + " & AfegeixParametre(parametres, filtre.llocPublicacio) & " + '%'")
        End If
        ' Tots means no type filter; this SELECT reads LLIBRE itself, not the key-value
        ' table.
        If filtre.tipusPublicacio <> eTipusPublicacio.Tots Then
            If sqlSelectLlibres.Length <> 0 Then sqlSelectLlibres.AppendLine("INTERSECT")
            ' The type's enum number is written into the SQL as a quoted literal rather than
            ' passed as a parameter.
            sqlSelectLlibres.AppendLine("SELECT ID_LLIBRE FROM LLIBRE WHERE TIPUS = '" & CInt(filtre.tipusPublicacio) & "'")
        End If
        Return sqlSelectLlibres.ToString
    End Function
End Class
