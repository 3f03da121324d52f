Imports System.Xml
Imports System.Text
Imports System.IO

''' <summary>
''' Classe bàsica per crear xml
''' </summary>
Public Class GestorXML

    ''' <summary>
    ''' One instance builds one fragment: call CrearXML, then CrearNodo as often as needed, then
    ''' ObtenerXML once. ObtenerXML closes the writer, so the instance can't be reused.
    ''' </summary>
    Dim memory_stream As MemoryStream
    Dim xml_text_writer As XmlTextWriter
    Public Sub New()
        ' Creamos el stream
        memory_stream = New System.IO.MemoryStream
        ' Declaramos el xmlTextWriter y le pasamos el stream, además de indicarle el Encoding
        xml_text_writer = New XmlTextWriter(memory_stream, System.Text.Encoding.UTF8)
    End Sub
    ''' <summary>
    ''' Crea l'estructura XML amb el nom del camp. S'ajusta a la normativa de xml.
    ''' </summary>
    ''' <param name="Campo">Segons la normativa del SYSADEX, ha d'anar el número de camp precedit d'una C</param>
    Public Sub CrearXML(ByVal Campo As String)
        ' Ponemos que queremos que se formatee y se indente el resultado
        Campo = "C" + Campo
        ' Indented output puts a line break after the declaration, and the 57-character cut in
        ' ObtenerXML counts on that line break.
        xml_text_writer.Formatting = Formatting.Indented
        xml_text_writer.Indentation = 4
        ' Ponemos la cabecera
        xml_text_writer.WriteStartDocument(True)
        ' Creamos un elemento
        xml_text_writer.WriteStartElement(Campo)
    End Sub
    ''' <summary>
    ''' Converteix a string XML
    ''' </summary>
    Public Function ObtenerXML() As String
        ' Escribimos el final del elemento
        ' Escribimos el final del documento
        ' Pasamos el stream a un StreamReader
        ' Devolvemos la posición del stream a 0, para que se pueda leer desde el inicio.
        ' Devolvemos los datos del stream
        ' Cerramos el XmlTextWriter
        xml_text_writer.WriteEndElement()
        xml_text_writer.WriteEndDocument()
        ' Flush before reading, or buffered output is missing from the stream.
        xml_text_writer.Flush()

        Dim sr As New StreamReader(memory_stream)
        memory_stream.Seek(0, SeekOrigin.Begin)
        Dim xml_txt As String = sr.ReadToEnd()
        ' Closing the writer also closes the memory stream, so it must come after the read.
        xml_text_writer.Close()

        ' 57 is the 55-character declaration <?xml version="1.0" encoding="utf-8"
        ' standalone="yes"?> plus CRLF. The StreamReader drops the UTF-8 byte order mark, so the
        ' result starts at the root element, e.g. <C245>.
        Return xml_txt.Remove(0, 57)
    End Function
    ''' <summary>
    ''' Crea un node amb el seu valor.
    ''' </summary>
    ''' <param name="Nodo">Nom del node</param>
    ''' <param name="valor">Contingut del node</param>
    Public Sub CrearNodo(ByVal Nodo As String, ByVal valor As String)
        xml_text_writer.WriteStartElement(Nodo)
        ' Escribimos el contenido del nodo
        xml_text_writer.WriteString(valor)
        xml_text_writer.WriteEndElement()

    End Sub

End Class
