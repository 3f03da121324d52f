Imports SYSADEX.Model
Public Class gestorPersona

    ''' <summary>
    ''' Matches NIF_PASS exactly and returns the first match, or Nothing when there is none; Count
    ''' and ToList each run a separate query against the database.
    ''' </summary>
    Public Shared Function DonaPersonaPerId(ByVal sNIF_PASS As String) As PERSONA
        Using db As New Contexte
            Dim lLlista = From persona In db.Persona
                         Where persona.NIF_PASS = sNIF_PASS
                        Select persona
            If lLlista.Count > 0 Then
                Return lLlista.ToList()(0)
            End If
            Return Nothing
        End Using
    End Function

    ''' <summary>
    ''' Callers get Nothing rather than an empty list when no row has both this MOT_PASS and this
    ''' NIF_PASS, so they must check for Nothing.
    ''' </summary>
    Public Shared Function DonaPersonesPerLogin(ByVal sMOT_PASS As String, ByVal sNIF_PASS As String) As List(Of PERSONA)
        Using db As New Contexte
            Dim persones = From user In db.Persona
                           Where user.MOT_PASS = sMOT_PASS AndAlso user.NIF_PASS = sNIF_PASS
                           Select user

            Dim llistaRetornar As List(Of PERSONA) = Nothing
            If persones.Count() > 0 Then
                llistaRetornar = persones.ToList
            End If
            Return llistaRetornar
        End Using
    End Function

    Public Shared Function DonaPersonesPerIdNomCognom(ByVal sNIF_PASS As String, ByVal sNOM As String, ByVal sCOGNOM As String) As List(Of PERSONA)
        ' The "1 = 1" lets each optional filter be appended with " and". Each placeholder takes
        ' parametres.Count before its value is added, so names match array positions: with only
        ' NOM and COGNOM given, the filters become @p0 and @p1. Values are wrapped in % for
        ' substring matching, and with all three empty every row is returned.
        Dim sSQL As String = "SELECT * FROM PERSONA where 1 = 1 "
        Dim parametres As New List(Of Object)
        If Not String.IsNullOrEmpty(sNIF_PASS) Then
            sSQL = sSQL + " and NIF_PASS like @p" & parametres.Count
            parametres.Add("%" + sNIF_PASS + "%")
        End If
        If Not String.IsNullOrEmpty(sNOM) Then
            sSQL = sSQL + " and NOM like @p" & parametres.Count
            parametres.Add("%" + sNOM + "%")
        End If
        If Not String.IsNullOrEmpty(sCOGNOM) Then
            sSQL = sSQL + " and COGNOMS like @p" & parametres.Count
            parametres.Add("%" + sCOGNOM + "%")
        End If
        Using db As New Contexte

            Dim llistaPersones As New List(Of PERSONA)
            For Each persona As PERSONA In db.Persona.SqlQuery(sSQL, parametres.ToArray())
                llistaPersones.Add(persona)
            Next
            Return llistaPersones
        End Using
    End Function

    Public Shared Sub ActualitzaPersones(ByVal persones As List(Of PERSONA))
        Try
            Using db As New Contexte
                For Each persona As PERSONA In persones
                    ' DonaPersonaPerId uses its own, already disposed context, so personaActual is
                    ' not tracked by db, and setting its Estat below changes only that copy.
                    Dim personaActual As PERSONA = DonaPersonaPerId(persona.NIF_PASS)
                    ' A deleted person that is not in the database goes to ActualitzaEntitat, which saves none.
                    If persona.Estat = ObjecteAmbEstat.EnumEstat.Borrat AndAlso personaActual IsNot Nothing Then
                        personaActual.Estat = ObjecteAmbEstat.EnumEstat.Borrat
                        ' Attaching the incoming object and marking it Deleted makes SaveChanges
                        ' delete the row by its key.
                        db.Persona.Attach(persona)
                        db.Entry(persona).State = EntityState.Deleted
                        ' Changes are saved one person at a time, so persons saved earlier stay
                        ' committed if a later one fails.
                        db.SaveChanges()
                        Continue For
                    Else
                        If personaActual Is Nothing Then
                            db.ActualitzaEntitat(persona)
                        Else
                            db.Persona.Attach(persona)
                            ' Modified state makes SaveChanges write every column from the
                            ' incoming object.
                            db.Entry(persona).State = EntityState.Modified
                            db.SaveChanges()
                        End If
                    End If
                Next
            End Using
        Catch ex As Exception
            ' Rethrowing keeps the original stack trace, and nothing already saved is rolled back.
            Throw
        End Try
    End Sub
End Class
