' Substitut de SQL Server: crea el fitxer de la base de dades SQLite a partir de l'script d'esquema
' (el proveïdor EF6 de SQLite no pot crear bases de dades).
Imports System.Data.SQLite
Imports System.IO

Public Class BaseDadesSQLite

    ''' <summary>
    ''' Executa l'script d'esquema sobre la base de dades de la cadena de connexió; si el fitxer no hi
    ''' és, SQLite el crea.
    ''' </summary>
    Public Shared Sub CreaBaseDades(cadenaConnexio As String, fitxerEsquema As String)
        Using connexio As New SQLiteConnection(cadenaConnexio)
            connexio.Open()
            Using ordre As SQLiteCommand = connexio.CreateCommand()
                ordre.CommandText = File.ReadAllText(fitxerEsquema)
                ordre.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Class
