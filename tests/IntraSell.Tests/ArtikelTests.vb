''' <summary>
''' Drives the article screens against the real database. Each test writes its data through its own
''' short-lived context, opens the forms the way a user would, and checks the grids or the database
''' through another fresh context. Nothing depends on one context seeing another's changes.
''' </summary>
Public Class ArtikelTests
    Inherits FormTest

    Private Shared Function SchreibeArtikel() As Artikel
        Using context = NewContext()
            Dim artikel As New Artikel With {
                .Bezeichnung = "Schraube", .PreisNetto = 1.5D, .ProduktAktiv = True,
                .Kategorie = New ArtikelKategorie With {.Name = "Kleinteile " & Guid.NewGuid().ToString("N")}}
            context.Artikeln.Add(artikel)
            context.SaveChanges()
            ' SaveChanges fills in the generated ArtNr, so callers can find this article's row.
            Return artikel
        End Using
    End Function

    <Fact>
    Public Sub StartZeigtAnzahlArtikel()
        SchreibeArtikel()
        Dim anzahl As Integer
        Using context = NewContext()
            ' Counted after the insert, because rows from earlier tests stay in the table.
            anzahl = context.Artikeln.Count()
        End Using

        Dim main = StartFormEF()

        Assert.Equal("Anzahl Artikel " & anzahl, main.lblAnzahlArtikel.Text)
    End Sub

    <Fact>
    Public Sub ArtikellisteZeigtUndSpeichertArtikel()
        Dim artikel = SchreibeArtikel()

        StartFormEF().ArtikellisteToolStripMenuItem.PerformClick()
        Dim form = Opened(Of ArtikelForm)()
        Dim zeile = form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) artikel.ArtNr.Equals(r.Cells(form.ArtNrDataGridViewTextBoxColumn.Index).Value))
        Using context = NewContext()
            Assert.Equal(context.Artikeln.Count(), form.ArtikelBindingSource.Count)
        End Using
        Assert.Equal(artikel.Kategorie.Name, zeile.Cells(form.KategorieName.Index).Value)
        Assert.Equal(True, zeile.Cells(form.ProduktAktivDataGridViewCheckBoxColumn.Index).Value)

        ' Edits the cell directly, and the save button must write the change back. The check below
        ' reads through a new context, so it sees the database and not the form's tracked entity.
        zeile.Cells(form.BezeichnungDataGridViewTextBoxColumn.Index).Value = "Mutter"
        form.ButtonSave.PerformClick()

        Using context = NewContext()
            Assert.Equal("Mutter", context.Artikeln.Find(artikel.ArtNr).Bezeichnung)
        End Using
        Assert.Contains(form.ArtikelBindingSource.Cast(Of Artikel)(), Function(a) a.ArtNr = artikel.ArtNr AndAlso a.Bezeichnung = "Mutter")
    End Sub

    <Fact>
    Public Sub ArtikellisteLegtFehlendeDatenbankAn()
        Using context = NewContext()
            ' Drops the whole database. A new test class instance then runs FormTest's
            ' constructor, which creates it again.
            context.Database.EnsureDeleted()
        End Using

        ' FormEF would stop at its error box, as it counts the articles before anything creates them.
        Dim form As New ArtikelForm()
        form.Show()

        Using context = NewContext()
            ' Zero shows that opening ArtikelForm created the database and its tables again.
            Assert.Equal(0, context.Artikeln.Count())
        End Using
    End Sub
End Class
