Imports System.Data.Entity
Imports System.Data.Entity.ModelConfiguration.Conventions

''' <summary>
''' Context d'Entity Framework de SYSADEX. La cadena de connexió és la que es diu Contexte a la
''' configuració de qui el fa servir; el proveïdor també ve de la configuració. Les taules les crea
''' l'script EsquemaSYSADEX.sql, no Entity Framework.
''' </summary>
Public Class Contexte
    Inherits DbContext

    Shared Sub New()
        Database.SetInitializer(Of Contexte)(Nothing)
    End Sub

    ''' <summary>
    ''' Sense càrrega diferida ni proxies: el que es retorna es pot serialitzar en JSON quan el
    ''' context ja no hi és.
    ''' </summary>
    Public Sub New()
        MyBase.New("name=Contexte")
        Configuration.LazyLoadingEnabled = False
        Configuration.ProxyCreationEnabled = False
    End Sub

    Public Property Persona As DbSet(Of PERSONA)
    Public Property llibre As DbSet(Of LLIBRE)
    Public Property llibre_clau_valor As DbSet(Of LLIBRE_CLAU_VALOR)
    Public Property prestec As DbSet(Of PRESTEC)

    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        modelBuilder.Conventions.Remove(Of PluralizingTableNameConvention)()
        modelBuilder.Entity(Of LLIBRE)().HasKey(Function(l) l.ID_LLIBRE)
        modelBuilder.Entity(Of LLIBRE_CLAU_VALOR)().HasKey(Function(cv) cv.ID_CLAU_VALOR)
        modelBuilder.Entity(Of PRESTEC)().HasKey(Function(p) p.ID_PRESTEC)
        modelBuilder.Entity(Of LLIBRE)().HasMany(Function(l) l.LLIBRE_CLAU_VALOR).WithRequired().HasForeignKey(Function(cv) cv.ID_LLIBRE)
        modelBuilder.Entity(Of PRESTEC)().HasRequired(Function(p) p.LLIBRE).WithMany().HasForeignKey(Function(p) p.ID_LLIBRE).WillCascadeOnDelete(False)
        modelBuilder.Entity(Of PRESTEC)().HasRequired(Function(p) p.PERSONA).WithMany().HasForeignKey(Function(p) p.NIF_PASS).WillCascadeOnDelete(False)
    End Sub

    ''' <summary>
    ''' Desa una entitat que qui crida ha trobat que no és a la base de dades (un llibre, amb els seus
    ''' camps). Els identificadors els dona la base de dades. Un llibre que aquest context ja segueix
    ''' és a la base de dades: només s'hi afegeixen els camps. Els objectes relacionats que porta
    ''' (el llibre i la persona d'un préstec) ja hi són i no es desen.
    ''' Un objecte eliminat que no és a la base de dades no s'hi desa.
    ''' </summary>
    Public Sub ActualitzaEntitat(entitat As ObjecteAmbEstat)
        If entitat.Estat = ObjecteAmbEstat.EnumEstat.Eliminat Then Return
        If Entry(entitat).State = EntityState.Detached Then Me.Set(entitat.GetType()).Add(entitat)
        Dim camps As New List(Of Object)
        If TypeOf entitat Is LLIBRE Then camps.AddRange(DirectCast(entitat, LLIBRE).LLIBRE_CLAU_VALOR)
        For Each cv As Object In camps
            Entry(cv).State = EntityState.Added
        Next
        For Each entrada In ChangeTracker.Entries().ToList()
            If entrada.State = EntityState.Added AndAlso entrada.Entity IsNot entitat AndAlso Not camps.Contains(entrada.Entity) Then entrada.State = EntityState.Detached
        Next
        SaveChanges()
    End Sub

    ''' <summary>
    ''' ActualitzaEntitat per a cada entitat de la llista.
    ''' </summary>
    Public Sub ActualitzaLlistaEntitat(entitats As IEnumerable(Of ObjecteAmbEstat))
        For Each entitat As ObjecteAmbEstat In entitats
            ActualitzaEntitat(entitat)
        Next
    End Sub

End Class
