''' <summary>
''' Maps an article row and its optional category for Entity Framework. Because ArtKatNr is
''' nullable, an article can exist without a category, and Kategorie is resolved through that
''' column.
''' </summary>
Public Class Artikel
    <Key>
    Public Property ArtNr As Integer
    Public Property ArtKatNr As Integer?
    Public Property Bezeichnung As String
    Public Property PreisNetto As Decimal
    Public Property PreisBrutto As Decimal
    Public Property MWST As Decimal
    Public Property Gewicht As Decimal
    Public Property ProduktAktiv As Boolean
    Public Property ProduktAktivOnline As Boolean
    Public Property Picture As String
    Public Property Modifikationen As String

    <ForeignKey(NameOf(ArtKatNr))>
    Public Property Kategorie As ArtikelKategorie

    Public ReadOnly Property KategorieName As String
        Get
            ' Returns Nothing when Kategorie is not set on this object, for example when ArtKatNr
            ' is Nothing or the category was not loaded. The article grid's category column shows
            ' this value.
            Return Kategorie?.Name
        End Get
    End Property
End Class

Public Class ArtikelKategorie
    <Key>
    Public Property ArtKatNr As Integer
    Public Property Name As String
End Class
