' Substitut de SQL Server: fa que SQLite accepti el dialecte de SQL Server que fa servir el SQL de
' SYSADEX.Dades, i la funció last_rows_affected() del proveïdor EF6, que SQLite no té.
Imports System.Data.Common
Imports System.Data.Entity.Infrastructure.Interception
Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>
''' Reescriu el text de cada ordre abans d'executar-la:
''' - last_rows_affected() (INSERT/UPDATE del proveïdor EF6) passa a changes();
''' - '...' + x i x + '...' (concatenació de SQL Server; a SQLite + suma números) passen a ||;
''' - DATEADD(D, n, 'd/m/aaaa') passa a la data que dona SQL Server, com a text 'aaaa-MM-dd HH:mm:ss',
'''   el format de les dates desades.
''' </summary>
Public Class InterceptorDialecteSQLServer
    Inherits DbCommandInterceptor

    Private Shared ReadOnly literalMes As New Regex("('(?:[^']|'')*')\s*\+")
    Private Shared ReadOnly mesLiteral As New Regex("\+\s*('(?:[^']|'')*')")
    Private Shared ReadOnly dateAdd As New Regex("DATEADD\s*\(\s*(?:D|DD|DAY)\s*,\s*(-?\d+)\s*,\s*'(\d{1,2}/\d{1,2}/\d{4})'\s*\)", RegexOptions.IgnoreCase)

    Public Overrides Sub ReaderExecuting(command As DbCommand, interceptionContext As DbCommandInterceptionContext(Of DbDataReader))
        command.CommandText = TradueixSQL(command.CommandText)
    End Sub

    Public Overrides Sub NonQueryExecuting(command As DbCommand, interceptionContext As DbCommandInterceptionContext(Of Integer))
        command.CommandText = TradueixSQL(command.CommandText)
    End Sub

    Public Overrides Sub ScalarExecuting(command As DbCommand, interceptionContext As DbCommandInterceptionContext(Of Object))
        command.CommandText = TradueixSQL(command.CommandText)
    End Sub

    ''' <summary>
    ''' Retorna el text en el dialecte de SQLite.
    ''' </summary>
    Public Shared Function TradueixSQL(sql As String) As String
        sql = sql.Replace("last_rows_affected()", "changes()")
        sql = dateAdd.Replace(sql, Function(m) "'" & Date.ParseExact(m.Groups(2).Value, "d/M/yyyy", CultureInfo.InvariantCulture).AddDays(CInt(m.Groups(1).Value)).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "'")
        sql = literalMes.Replace(sql, "$1 ||")
        Return mesLiteral.Replace(sql, "|| $1")
    End Function

End Class
