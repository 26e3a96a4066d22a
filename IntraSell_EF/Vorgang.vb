''' <summary>
''' Holds a Vorgang head with its position rows and loads one Vorgang with them. IntraSellContext
''' defines the composite keys and the link through the shared Typ and Nummer.
''' </summary>
Public Class Vorgang
    Public Property Typ As String
    Public Property Nummer As Integer
    Public Property Datum As Date
    Public Property SummeBrutto As Decimal
    ''' <summary>
    ''' Starts as an empty list, so positions can be added before the first save.
    ''' </summary>
    Public Property Positionen As New List(Of VorgangArtikel)
End Class

Public Class VorgangArtikel
    Public Property Typ As String
    Public Property Nummer As Integer
    Public Property Id As Integer
    Public Property ArtNr As Integer

    <ForeignKey(NameOf(ArtNr))>
    Public Property Artikel As Artikel
    Public Property Bezeichnung As String
    Public Property Beschreibung As String
    Public Property Stk As Decimal
    Public Property Preis_Netto As Decimal
    Public Property Preis_Brutto As Decimal
    Public Property MWST As Decimal
    Public Property MWSTSatz As Decimal
End Class

Public Module VorgangRepository
    Public Function LadeVorgang(context As IntraSellContext, typ As String, nummer As Integer) As Vorgang
        ' Include fills Positionen in the same query, but each position's Artikel stays unloaded.
        ' Single throws when no row has this Typ and Nummer.
        Return context.Vorgaenge.Include(Function(v) v.Positionen).Single(Function(v) v.Typ.Equals(typ) AndAlso v.Nummer = nummer)
    End Function
End Module
