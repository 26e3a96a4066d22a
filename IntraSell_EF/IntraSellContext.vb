''' <summary>
''' Entity Framework Core context for the MySQL database named by the given connection string. Each
''' instance keeps its string, and OnConfiguring hands it to UseMySql when EF first builds the
''' options.
''' </summary>
Public Class IntraSellContext
    Inherits DbContext

    Private ReadOnly connString As String

    Public Sub New(connString As String)
        Me.connString = connString
    End Sub

    Public Property Artikeln As DbSet(Of Artikel)
    Public Property Vorgaenge As DbSet(Of Vorgang)

    Protected Overrides Sub OnConfiguring(optionsBuilder As DbContextOptionsBuilder)
        optionsBuilder.UseMySql(connString)
    End Sub

    Protected Overrides Sub OnModelCreating(modelBuilder As ModelBuilder)
        modelBuilder.Entity(Of Vorgang)().HasKey(Function(v) New With {v.Typ, v.Nummer})
        modelBuilder.Entity(Of VorgangArtikel)().HasKey(Function(p) New With {p.Typ, p.Nummer, p.Id})
        ' Positions carry their head's Typ and Nummer as a foreign key, so Id only has to be
        ' unique within one Vorgang.
        modelBuilder.Entity(Of Vorgang)().HasMany(Function(v) v.Positionen).WithOne().HasForeignKey(Function(p) New With {p.Typ, p.Nummer})
    End Sub
End Class
