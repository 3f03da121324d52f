' Substitut de SQL Server: serveis de proveïdor d'Entity Framework 6 sobre SQLite (System.Data.SQLite 2.0.4).
' SQL Server no es pot tenir aquí; aquesta classe, amb InterceptorDialecteSQLServer, en fa les veus.
Imports System.Data.Common
Imports System.Data.Entity.Core.Common
Imports System.Data.Entity.Core.Common.CommandTrees
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' Fa servir la generació de SQL de System.Data.SQLite.EF6, però construeix ell mateix el manifest del
''' proveïdor: el d'EF6 crida SQLiteConnection.ParseConnectionString(String, Boolean, Boolean), que la
''' versió 2.0.4 ja no té.
''' </summary>
Public Class ServeisProveidorSQLite
    Inherits DbProviderServices

    ''' <summary>
    ''' Instància que Entity Framework llegeix quan el proveïdor es registra a la configuració.
    ''' </summary>
    Public Shared ReadOnly Instance As New ServeisProveidorSQLite

    Private Shared ReadOnly serveisEF6 As DbProviderServices = DirectCast(DirectCast(System.Data.SQLite.EF6.SQLiteProviderFactory.Instance, IServiceProvider).GetService(GetType(DbProviderServices)), DbProviderServices)

    Private Shared manifest As DbProviderManifest

    Protected Overrides Function CreateDbCommandDefinition(providerManifest As DbProviderManifest, commandTree As DbCommandTree) As DbCommandDefinition
        Return serveisEF6.CreateCommandDefinition(providerManifest, commandTree)
    End Function

    Protected Overrides Function GetDbProviderManifestToken(connection As DbConnection) As String
        Return "ISO8601"
    End Function

    ''' <summary>
    ''' El manifest d'EF6 (classe interna) es crea sense el seu constructor: es carrega el seu XML i es
    ''' posen els valors per defecte que el constructor hauria llegit de la cadena de connexió.
    ''' </summary>
    Protected Overrides Function GetDbProviderManifest(manifestToken As String) As DbProviderManifest
        If manifest Is Nothing Then
            Dim ef6 As Assembly = GetType(System.Data.SQLite.EF6.SQLiteProviderFactory).Assembly
            Dim tipus As Type = ef6.GetType("System.Data.SQLite.EF6.SQLiteProviderManifest", True)
            Dim m As Object = FormatterServices.GetUninitializedObject(tipus)
            Dim constructor As ConstructorInfo = GetType(DbXmlEnabledProviderManifest).GetConstructor(BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(XmlReader)}, Nothing)
            Using xml As XmlReader = XmlReader.Create(ef6.GetManifestResourceStream("System.Data.SQLite.SQLiteProviderServices.ProviderManifest.xml"))
                constructor.Invoke(m, {xml})
            End Using
            Dim camps As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
            tipus.GetField("_dateTimeFormat", camps).SetValue(m, System.Data.SQLite.SQLiteDateFormats.ISO8601)
            tipus.GetField("_dateTimeKind", camps).SetValue(m, DateTimeKind.Unspecified)
            tipus.GetField("_dateTimeFormatString", camps).SetValue(m, "yyyy-MM-dd HH:mm:ss")
            tipus.GetField("_binaryGuid", camps).SetValue(m, False)
            manifest = DirectCast(m, DbProviderManifest)
        End If
        Return manifest
    End Function

End Class
