Imports System.Xml
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Classe amb funcions d'utilitat
''' </summary>
Public NotInheritable Class Utils

    Private Sub New()
        'Evitamos que se puedan crear instancias de esta clase
    End Sub

    ''' <summary>
    ''' Permet calcula la quantitat de milisegons entre l'instant de temps de cridar la funció i un instant de temps anterior
    ''' </summary>
    ''' <param name="t">Instant de temps calculat amb la funció Now</param>
    ''' <returns>Quantitat de milisegons transcorreguts</returns>
    ''' <remarks>Aquesta funció s'utilitza per determinar temps d'execució de funcions -> FEM-SERVIR PER TEMPORITZAR</remarks>
    Shared Function MilisegundosDesde(ByVal t As DateTime) As Long
        Dim ahora As DateTime
        ahora = Now
        Dim tempsTranscorregut As TimeSpan = ahora.Subtract(t)
        Return tempsTranscorregut.Duration.TotalMilliseconds
    End Function

    ''' <summary>
    ''' Cadena identificativa d'una fila. Util para debugar.
    ''' </summary>
    ''' <returns>Cadena identificativa d'una fila. Util para debugar.</returns>
    Shared Function IdentificadorFila(ByVal fila As DataRow) As String
        Dim strIdentificador As String = "Fila:" & vbNewLine

        For Each campo As DataColumn In fila.Table.PrimaryKey
            strIdentificador &= " " & campo.ColumnName & ": "
            strIdentificador &= CStr(fila.Item(campo)) & vbNewLine
        Next
        Return strIdentificador
    End Function

    Shared Function ComparaDataSets(ByVal ds1 As DataSet, ByVal ds2 As DataSet) As Collection
        Dim collResultat As New Collection

        For Each tablaDS1 As DataTable In ds1.Tables
            Dim tablaDS2 As DataTable = ds2.Tables(tablaDS1.TableName)

            ' Una taula que ds2 no té també és una diferència.
            If tablaDS2 Is Nothing OrElse Not comparaTablas(tablaDS1, tablaDS2) Then
                collResultat.Add(tablaDS1.TableName)
            End If
        Next

        Return collResultat
    End Function

    Private Shared Function comparaTablas(ByVal tabla1 As DataTable, ByVal tabla2 As DataTable) As Boolean

        Dim tablaAux As DataTable
        Dim columnaAux As DataColumn
        tablaAux = tabla2.Copy()

        columnaAux = New DataColumn("Visitada", System.Type.GetType("System.Boolean"))
        tablaAux.Columns.Add(columnaAux)
        For Each fila As DataRow In tablaAux.Rows
            fila.Item("Visitada") = False
        Next

        If tabla1.Rows.Count <> tabla2.Rows.Count Then Return False

        For Each fila1 As DataRow In tabla1.Rows
            If Not ExisteFilaEnTabla(fila1, tablaAux) Then Return False
        Next

        Return True
    End Function
    Private Shared Function ExisteFilaEnTabla(ByVal fila As DataRow, ByVal tabla As DataTable) As Boolean
        For Each filaDS2 As DataRow In tabla.Rows
            If sonFilasIguales(fila, filaDS2) Then
                If Not CBool(filaDS2.Item("Visitada")) Then
                    filaDS2.Item("Visitada") = True
                    Return True
                End If
            End If
        Next
        Return False 'no ha encontrado ninguna fila con ese valor
    End Function

    Private Shared Function sonFilasIguales(ByVal fila1 As DataRow, ByVal fila2 As DataRow) As Boolean
        Dim fila1IsNUll As Boolean
        Dim fila2IsNUll As Boolean

        For Each columna As DataColumn In fila1.Table.Columns
            fila1IsNUll = IsDBNull(fila1.Item(columna.ColumnName))
            fila2IsNUll = IsDBNull(fila2.Item(columna.ColumnName))

            If fila1IsNUll And Not fila2IsNUll Then
                Return False
            End If
            If Not fila1IsNUll And fila2IsNUll Then
                Return False
            End If
            If Not fila1IsNUll Then
                If fila1.Item(columna.ColumnName) <> fila2.Item(columna.ColumnName) Then
                    Return False
                End If
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Serialitza un DataSet.
    ''' </summary>
    ''' <param name="ds">DataSet a serialitzar.</param>
    ''' <returns>String amb el DataSet serialitzat en format binari.</returns>
    Friend Shared Function Serializa(ByVal ds As DataSet) As String
        Return SerializaBinSTR(ds)
    End Function

    Friend Shared Function SerializaBinByteArray(ByVal ds As DataSet) As Byte()
        'Fet que els objecte DataSet els pugui serialitzar requereix configurar en DataColumn
        'Per dates provisional (hora del client) -> DateTimeMode = System.Data.DataSetDateTime.Unspecified
        'Per dates utilitza la informaciò de la zona horaria  -> DateTimeMode = DataSetDateTime.Utc
        'Per defecte que es el que encara fa microsoft es DateTimeMode = System.Data.DataSetDateTime.UnspecifiedLocal des de el Client fins al Servidor (on es guarda com UTC)
        For Each tab As DataTable In ds.Tables
            For Each col As DataColumn In tab.Columns
                If col.DataType Is GetType(System.DateTime) Then
                    col.DateTimeMode = DataSetDateTime.Unspecified
                End If
            Next
        Next
        ds.RemotingFormat = Data.SerializationFormat.Binary
        Dim bf As New BinaryFormatter

        Dim stream As New MemoryStream
        bf.Serialize(stream, ds)
        Return stream.ToArray
    End Function
    Friend Shared Function SerializaBinSTR(ByVal ds As DataSet) As String
        'Fet que els objecte DataSet els pugui serialitzar requereix configurar en DataColumn
        'Per dates provisional (hora del client) -> DateTimeMode = System.Data.DataSetDateTime.Unspecified
        'Per dates utilitza la informaciò de la zona horaria  -> DateTimeMode = DataSetDateTime.Utc
        'Per defecte que es el que encara fa microsoft es DateTimeMode = System.Data.DataSetDateTime.UnspecifiedLocal des de el Client fins al Servidor (on es guarda com UTC)
        For Each tab As DataTable In ds.Tables
            For Each col As DataColumn In tab.Columns
                If col.DataType Is GetType(System.DateTime) Then
                    col.DateTimeMode = DataSetDateTime.Unspecified
                End If
            Next
        Next
        ds.RemotingFormat = Data.SerializationFormat.Binary
        Dim bf As New BinaryFormatter

        Dim stream As New MemoryStream
        bf.Serialize(stream, ds)
        Return Convert.ToBase64String(stream.ToArray)
    End Function

    Friend Shared Function SerializaXML(ByVal ds As DataSet) As String
        Dim xml As New StringWriter
        Dim xmlWriter As New XmlTextWriter(xml)

        ds.WriteXml(xmlWriter, XmlWriteMode.DiffGram)
        Return xml.ToString()
    End Function

    '''' <summary>
    '''' Crea una nova instància de DataSet a partir de un string que, prèviament, ha sigut serialitzat amb la funció Serializa.
    '''' </summary>
    '''' <returns>Un objecte DataSet amb la informació serialitzada en el string.</returns>
    Friend Shared Function CrearDS(ByVal dsB64 As String) As DataSet
        Dim byArray As Byte() = Convert.FromBase64String(dsB64)
        Return CrearDS(byArray)
    End Function

    Friend Shared Function CrearDS(ByVal bArray As Byte()) As DataSet
        Dim stream As New MemoryStream(bArray)
        Dim bf As New BinaryFormatter
        Return DirectCast(bf.Deserialize(stream), DataSet)
    End Function

    ''' <summary>
    ''' Sobreescriu un objecte Dataset amb la informació serialitzada en un string previament amb el mètode Serializa.
    ''' </summary>
    ''' <param name="xml">String amb el dataset serialitzat.</param>
    ''' <param name="ds">Objecte DataSet que es vol modificar.</param>
    Friend Shared Sub Deserializa(ByVal xml As String, ByVal ds As DataSet)
        Dim stringReader As New StringReader(xml)
        Dim xmlReader As New XmlTextReader(stringReader)
        xmlReader.DtdProcessing = DtdProcessing.Prohibit

        For Each tabla As DataTable In ds.Tables
            tabla.BeginLoadData()
        Next

        ds.ReadXml(xmlReader, XmlReadMode.DiffGram)

        For Each tabla As DataTable In ds.Tables
            tabla.EndLoadData()
        Next
    End Sub

    Public Shared Function ObtenerFilaOriginal(ByVal fila As DataRow) As DataRow
        If fila.RowState <> DataRowState.Deleted Then
            Throw New Exception("La fila debe estar eliminada.")
        End If

        Dim filaOriginal As DataRow = fila.Table.NewRow

        For Each columnaF As DataColumn In fila.Table.Columns
            filaOriginal.Item(columnaF.ColumnName) = fila.Item(columnaF, DataRowVersion.Original)
        Next

        Return filaOriginal
    End Function

    Public Shared Function ObtenerValorOriginal(ByVal fila As DataRow, ByVal columna As DataColumn) As Object
        Dim tabla As DataTable = fila.Table
        Dim tablaBorrados As DataTable = tabla.GetChanges(DataRowState.Deleted)

        If tablaBorrados Is Nothing Then Return Nothing

        For Each filaBorrada As DataRow In tablaBorrados.Rows
            Dim filaCoincident As DataRow = filaBorrada

            For Each columnaKey As System.Data.DataColumn In tabla.PrimaryKey
                Dim nombre As String = columnaKey.ColumnName
                If fila.Item(nombre) <> filaBorrada.Item(nombre, DataRowVersion.Original) Then
                    filaCoincident = Nothing
                    Exit For
                End If
            Next

            If Not filaCoincident Is Nothing Then Return filaCoincident.Item(columna.ColumnName, DataRowVersion.Original)
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Método auxiliar para "copiar filas" de un DataSet a otro. Útil para reenviar 
    ''' (rollback local de los cambios efectuados por otro usuario)
    ''' </summary>
    ''' <param name="filas">Fila o filas a copiar</param>
    ''' <param name="tablaDestino">Tabla en la que se debe copiar la fila o las filas</param>
    Public Shared Sub CopiarFilas(ByVal tablaDestino As DataTable, ByVal ParamArray filas As DataRow())
        Dim filaNueva As DataRow

        For Each fila As DataRow In filas
            For Each rPadre As System.Data.DataRelation In fila.Table.ParentRelations
                Dim filaPadre As DataRow = fila.GetParentRow(rPadre.RelationName)

                If Not filaPadre Is Nothing Then
                    Dim padre As DataTable = tablaDestino.ParentRelations(rPadre.RelationName).ParentTable
                    CopiarFilas(padre, filaPadre)

                End If
            Next

            filaNueva = tablaDestino.Rows.Find(ObtenerKeys(fila))

            If filaNueva Is Nothing Then
                filaNueva = tablaDestino.NewRow
                For Each columna As DataColumn In tablaDestino.Columns
                    filaNueva.Item(columna.ColumnName) = fila.Item(columna.ColumnName)
                Next
                tablaDestino.Rows.Add(filaNueva)
            Else
                For Each columna As DataColumn In tablaDestino.Columns
                    filaNueva.Item(columna.ColumnName) = fila.Item(columna.ColumnName)
                Next
            End If
        Next
        tablaDestino.AcceptChanges()
    End Sub


    Public Shared Function ObtenerKeys(ByVal fila As DataRow) As Object()
        Dim keys(fila.Table.PrimaryKey.Length - 1) As Object
        Dim i As Integer = 0

        For Each columnaKey As DataColumn In fila.Table.PrimaryKey
            keys(i) = fila.Item(columnaKey.ColumnName)
            i += 1
        Next
        Return keys
    End Function

End Class
