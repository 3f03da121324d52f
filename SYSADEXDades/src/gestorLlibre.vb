' Reads, searches and writes books stored as a LLIBRE row plus key-value rows in
' LLIBRE_CLAU_VALOR, through Entity Framework contexts of type Contexte. Saving replaces a book's
' stored key-value rows wholesale: the stored rows are deleted and the book's current collection
' is inserted again, one short-lived context per row. Searching builds an INTERSECT of
' per-criterion ID subqueries with LIKE placeholders. It then reloads each matching book with its
' key-value rows through DonaLlibresPerIdLlibre. Deleting by ID removes the key-value rows before
' the book row.
Imports System.Text
Imports SYSADEX.Model
Public Class gestorLlibre
    ''' <summary>
    ''' Only books marked Esborrat or Modificat are written to the LLIBRE table. Every book in the
    ''' list, whatever its state, then has its key-value rows rewritten from its in-memory
    ''' collection.
    ''' </summary>
    Public Shared Sub ActualitzaLlibres(llibres As List(Of LLIBRE))
        Try
            Using dbContext As New Contexte
                For Each aLlibre As LLIBRE In llibres
                    If aLlibre.Estat = ObjecteAmbEstat.EnumEstat.Esborrat OrElse aLlibre.Estat = ObjecteAmbEstat.EnumEstat.Modificat Then
                        ' Attach takes in the whole object graph, so a deleted book drops the fields it
                        ' carries: only the book row is deleted here, its stored fields below, and none
                        ' is added again.
                        If aLlibre.Estat = ObjecteAmbEstat.EnumEstat.Esborrat Then aLlibre.LLIBRE_CLAU_VALOR.Clear()
                        dbContext.llibre.Attach(aLlibre)
                        If aLlibre.Estat = ObjecteAmbEstat.EnumEstat.Esborrat Then
                            dbContext.Entry(aLlibre).State = Data.EntityState.Deleted
                        Else
                            dbContext.Entry(aLlibre).State = Data.EntityState.Modified
                        End If

                        ' Each book's row is saved in its own SaveChanges call, so books earlier
                        ' in the list stay written if a later one throws.
                        dbContext.SaveChanges()
                    End If
                    ' DonaLlibresCVPerIdLlibre returns Nothing rather than an empty list when
                    ' nothing is stored, hence both checks. CInt throws OverflowException for an
                    ' ID above Integer.MaxValue.
                    Dim llibresCV As List(Of LLIBRE_CLAU_VALOR) = DonaLlibresCVPerIdLlibre(CInt(aLlibre.ID_LLIBRE))
                    If llibresCV Is Nothing OrElse llibresCV.Count = 0 Then

                        ' With no stored key-value rows, the book goes to ActualitzaEntitat on the
                        ' outer context instead of the delete-and-add path.
                        dbContext.ActualitzaEntitat(aLlibre)
                    Else
                        If llibresCV IsNot Nothing Then
                            ' Rows are loaded by one context and deleted through a fresh context
                            ' per row, so each Attach starts from an empty change tracker.
                            For Each llibreCV As LLIBRE_CLAU_VALOR In llibresCV
                                Using dbCV As New Contexte
                                    dbCV.llibre_clau_valor.Attach(llibreCV)
                                    dbCV.Entry(llibreCV).State = Data.EntityState.Deleted
                                    dbCV.SaveChanges()
                                End Using

                            Next
                        End If
                        ' Every row of the in-memory collection is inserted with state Added,
                        ' which is why the stored copies are deleted in the loop above first.
                        For Each aLlibreClauValor As LLIBRE_CLAU_VALOR In aLlibre.LLIBRE_CLAU_VALOR

                            Using dbCV As New Contexte
                                dbCV.llibre_clau_valor.Attach(aLlibreClauValor)
                                dbCV.Entry(aLlibreClauValor).State = Data.EntityState.Added
                                dbCV.SaveChanges()
                            End Using

                        Next

                    End If


                Next
            End Using
        Catch ex As Exception
            ' Throw without an argument rethrows with the original stack trace, so callers see the
            ' exception unchanged.
            Throw
        End Try



    End Sub


    ''' <summary>
    ''' Does nothing when no book has this ID. The book and its rows come from
    ''' DonaLlibresPerIdLlibre, so the rows deleted are the stored ones, not a caller's copy.
    ''' </summary>
    Public Shared Sub EsborraPerIdLlibre(ByVal id_Llibre As Long)
        Try


            Using dbContext As New Contexte
                Dim llibre As LLIBRE = DonaLlibresPerIdLlibre(id_Llibre)
                If Not llibre Is Nothing Then
                    For Each LlibreCV As LLIBRE_CLAU_VALOR In llibre.LLIBRE_CLAU_VALOR

                        Using dbCV As New Contexte
                            dbCV.llibre_clau_valor.Attach(LlibreCV)
                            dbCV.Entry(LlibreCV).State = Data.EntityState.Deleted
                            dbCV.SaveChanges()
                        End Using

                    Next
                    ' Setting the collection to Nothing keeps Attach from pulling the just-deleted
                    ' key-value rows back into this context's graph.
                    llibre.LLIBRE_CLAU_VALOR = Nothing
                    dbContext.llibre.Attach(llibre)
                    dbContext.Entry(llibre).State = Data.EntityState.Deleted
                    dbContext.SaveChanges()

                End If
            End Using

        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Returns every book when the filter sets no criterion, because the WHERE 1 = 1 base then gets
    ''' no AND clause. Returns an empty list when nothing matches.
    ''' </summary>
    Public Shared Function DonaLlibresPerFiltre(filtre As Datasets.FiltreDadesLlibres) As List(Of LLIBRE)
        Dim llibres As New List(Of LLIBRE)
        Dim sql As String = "SELECT *  FROM LLIBRE where 1 =1 "
        Dim parametres As New List(Of Object)
        ' ObtenirSelectFiltreDadesLlibres appends each LIKE value to parametres and writes its {n}
        ' placeholder, so the array passed to SqlQuery lines up with the placeholders by index.
        Dim sqlFiltre As String = ObtenirSelectFiltreDadesLlibres(filtre, "LLIBRE_CLAU_VALOR", parametres)
        If Not String.IsNullOrEmpty(sqlFiltre) Then
            sql &= " AND LLIBRE.ID_LLIBRE IN (" & sqlFiltre & ")"
        End If

        Using dbContext As New Contexte
            For Each llibreTrobat As LLIBRE In dbContext.llibre.SqlQuery(sql, parametres.ToArray)
                ' SqlQuery yields bare LLIBRE rows; each is reloaded with its key-value rows, one
                ' extra load per match.
                Dim llibre As LLIBRE = DonaLlibresPerIdLlibre(llibreTrobat.ID_LLIBRE)
                llibres.Add(llibre)
            Next


        End Using

        Return llibres
    End Function
    ''' <summary>
    ''' Returns Nothing when no book has this ID. The result comes from loading books with their
    ''' key-value rows through Include and scanning for the matching ID.
    ''' </summary>
    Public Shared Function DonaLlibresPerIdLlibre(ByVal ID_LLIBRE As Long) As LLIBRE
        Dim returnLlibre As LLIBRE

        Dim llibres As IQueryable(Of LLIBRE)
        Dim sql As String = "SELECT * FROM LLIBRE, LLIBRE_CLAU_VALOR  "
        sql &= " WHERE LLIBRE.id_llibre = LLIBRE_CLAU_VALOR.id_llibre "
        sql &= " AND ID_LLIBRE IN (" & ID_LLIBRE & ")"
        Using dbContext As New Contexte
            llibres = From iL In dbContext.llibre.Include("LLIBRE_CLAU_VALOR") Select iL
            dbContext.llibre.SqlQuery(sql)
            dbContext.llibre.Include("LLIBRE_CLAU_VALOR")
            returnLlibre = Nothing
            ' The scan runs inside the Using block, so the query executes before the context is
            ' disposed. The returned book already carries its Include-loaded collection.
            For i As Integer = 0 To llibres.ToList.Count - 1
                If llibres.ToList(i).ID_LLIBRE = ID_LLIBRE Then
                    returnLlibre = llibres.ToList(i)
                End If
            Next
            Return returnLlibre
        End Using
    End Function

    ''' <summary>
    ''' Gives Nothing, not an empty list, when the book has no stored key-value rows, and callers
    ''' test for that.
    ''' </summary>
    Private Shared Function DonaLlibresCVPerIdLlibre(ByVal ID_LLIBRE As Long) As List(Of LLIBRE_CLAU_VALOR)

        Dim clauValor As IQueryable(Of LLIBRE_CLAU_VALOR)
        Using dbContext As New Contexte
            clauValor = From l In dbContext.llibre_clau_valor Where l.ID_LLIBRE = ID_LLIBRE Select l
            If clauValor.Count > 0 Then
                Return clauValor.ToList
            End If


        End Using
        Return Nothing


    End Function


    ''' <summary>
    ''' Wraps the value in % so that LIKE matches it anywhere in VALOR, and returns the placeholder
    ''' for the index where it was stored. The first call with Sol stores %Sol% and returns {0}; the
    ''' next call returns {1}.
    ''' </summary>
    Private Shared Function AfegeixParametre(parametres As List(Of Object), valor As String) As String
        parametres.Add("%" & valor & "%")
        Return "{" & (parametres.Count - 1).ToString & "}"
    End Function


    ''' <summary>
    ''' Each non-empty criterion adds a subquery of book IDs, and INTERSECT keeps only books that
    ''' match all of them. INTERSECT is written only once sqlSelectLlibres already holds a subquery. When no
    ''' criterion is set, this returns an empty string.
    ''' </summary>
    Private Shared Function ObtenirSelectFiltreDadesLlibres(filtre As SYSADEX.Datasets.FiltreDadesLlibres, nomTaula As String, parametres As List(Of Object)) As String
        ' With signatura A1 and titol Sol set, the result is the signature subquery ending in {0},
        ' an INTERSECT line, and the title subquery ending in {1}. Meanwhile parametres gains %A1%
        ' and %Sol%.
        Dim sqlSelectLlibres As New StringBuilder
        If Not String.IsNullOrEmpty(filtre.signatura) Then
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & Datasets.TransformadorDadesLlibres.CAMP_SIGNATURA.ToString & " AND VALOR LIKE " & AfegeixParametre(parametres, filtre.signatura))
        End If
        If Not String.IsNullOrEmpty(filtre.titol) Then
            If Not sqlSelectLlibres.Length = 0 Then
                sqlSelectLlibres.AppendLine("INTERSECT")
            End If
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & Datasets.TransformadorDadesLlibres.CAMP_TITOL.ToString & " AND VALOR LIKE " & AfegeixParametre(parametres, filtre.titol))
        End If
        If Not String.IsNullOrEmpty(filtre.nomAutor) Then
            If Not sqlSelectLlibres.Length = 0 Then
                sqlSelectLlibres.AppendLine("INTERSECT")
            End If
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & Datasets.TransformadorDadesLlibres.CAMP_AUTOR.ToString & " AND VALOR LIKE " & AfegeixParametre(parametres, filtre.nomAutor))
        End If
        ' Surnames are matched against the same CAMP_AUTOR key as the first name, so each text
        ' must appear in some author value of the book.
        If Not String.IsNullOrEmpty(filtre.cognomsAutor) Then
            If Not sqlSelectLlibres.Length = 0 Then
                sqlSelectLlibres.AppendLine("INTERSECT")
            End If
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & Datasets.TransformadorDadesLlibres.CAMP_AUTOR.ToString & " AND VALOR LIKE " & AfegeixParametre(parametres, filtre.cognomsAutor))
        End If
        If Not String.IsNullOrEmpty(filtre.tema) Then
            If Not sqlSelectLlibres.Length = 0 Then
                sqlSelectLlibres.AppendLine("INTERSECT")
            End If
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & Datasets.TransformadorDadesLlibres.CAMP_TEMA.ToString & " AND VALOR LIKE " & AfegeixParametre(parametres, filtre.tema))
        End If
        If Not String.IsNullOrEmpty(filtre.ISBN) Then
            If Not sqlSelectLlibres.Length = 0 Then
                sqlSelectLlibres.AppendLine("INTERSECT")
            End If
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & Datasets.TransformadorDadesLlibres.CAMP_ISBN.ToString & " AND VALOR LIKE " & AfegeixParametre(parametres, filtre.ISBN))
        End If
        If Not String.IsNullOrEmpty(filtre.ISSN) Then
            If Not sqlSelectLlibres.Length = 0 Then
                sqlSelectLlibres.AppendLine("INTERSECT")
            End If
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & Datasets.TransformadorDadesLlibres.CAMP_ISSN.ToString & " AND VALOR LIKE " & AfegeixParametre(parametres, filtre.ISSN))
        End If
        If Not String.IsNullOrEmpty(filtre.llocPublicacio) Then
            If Not sqlSelectLlibres.Length = 0 Then
                sqlSelectLlibres.AppendLine("INTERSECT")
            End If
            sqlSelectLlibres.AppendLine("SELECT DISTINCT(ID_LLIBRE) FROM " & nomTaula & " WHERE CLAU = " & Datasets.TransformadorDadesLlibres.CAMP_LLOC_PUB.ToString & " AND VALOR LIKE " & AfegeixParametre(parametres, filtre.llocPublicacio))
        End If
        ' Tots means no type criterion. Publication type is checked on the LLIBRE table itself
        ' rather than nomTaula, and its value is written into the SQL text, not into parametres.
        If Not (filtre.tipusPublicacio = Datasets.eTipusPublicacio.Tots) Then
            If Not sqlSelectLlibres.Length = 0 Then
                sqlSelectLlibres.AppendLine("INTERSECT")
            End If
            sqlSelectLlibres.AppendLine("SELECT ID_LLIBRE FROM LLIBRE WHERE TIPUS = '" & filtre.tipusPublicacio & "'")
        End If
        Return sqlSelectLlibres.ToString
    End Function

End Class
