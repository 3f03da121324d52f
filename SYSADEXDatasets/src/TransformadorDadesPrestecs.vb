''' <summary>
''' Classe per transformar els préstecs rebuts en les dades de la rejilla de préstecs
''' </summary>
Public Class TransformadorDadesPrestecs
    Public Const ESTAT_PENDENT As String = "Pendent"
    Public Const ESTAT_FINALITZAT As String = "Finalitzat"

    ''' <summary>
    ''' Obté les dades de la rejilla de préstecs: una fila per préstec amb les dades del préstec, de la persona i del llibre
    ''' </summary>
    ''' <param name="prestecs">Préstecs amb la seva PERSONA i el seu LLIBRE</param>
    ''' <returns>DataSet amb una fila a PRESTECS_REJILLA per cada préstec; finalitzat si té DATA_TORNADA, pendent si no</returns>
    Public Shared Function ObtenirDadesPrestecsRejilla(ByVal prestecs As List(Of PRESTEC)) As DSTPrestecsRejilla
        Dim ds As New DSTPrestecsRejilla
        For Each prestec As PRESTEC In prestecs
            Dim fila As DSTPrestecsRejilla.PRESTECS_REJILLARow = ds.PRESTECS_REJILLA.NewPRESTECS_REJILLARow
            fila.ID_PRESTEC = prestec.ID_PRESTEC
            fila.ID_LLIBRE = prestec.ID_LLIBRE
            fila.DATA_PRESTEC = prestec.DATA_PRESTEC
            If prestec.DATA_TORNADA.HasValue Then
                fila.DATA_TORNADA = prestec.DATA_TORNADA.Value
                fila.ESTAT_PRESTEC = ESTAT_FINALITZAT
            Else
                fila.ESTAT_PRESTEC = ESTAT_PENDENT
            End If
            If prestec.COMENTARIS IsNot Nothing Then fila.COMENTARIS = prestec.COMENTARIS
            fila.NIF_PASS = prestec.NIF_PASS
            fila.NOM = prestec.PERSONA.NOM
            fila.COGNOMS = prestec.PERSONA.COGNOMS
            If prestec.PERSONA.TELEFON.HasValue Then fila.TELEFON = prestec.PERSONA.TELEFON.Value
            If prestec.PERSONA.EMAIL IsNot Nothing Then fila.EMAIL = prestec.PERSONA.EMAIL
            TransformadorDadesLlibres.OmplirDadesLlibre(fila, prestec.LLIBRE)
            ds.PRESTECS_REJILLA.AddPRESTECS_REJILLARow(fila)
        Next
        Return ds
    End Function

End Class
