Imports System.Reflection

Public Class VorgangTests
    Inherits FormTest

    ''' <summary>A Vorgang with one position on article 1, which Button1 also uses.</summary>
    Private Shared Function SchreibeVorgang() As Vorgang
        Using context = NewContext()
            ' Find checks the database first, so repeated calls never insert article 1 twice.
            If context.Artikeln.Find(1) Is Nothing Then context.Artikeln.Add(New Artikel With {.ArtNr = 1, .Bezeichnung = "Schraube"})
            ' The cast to Integer? makes Max return Nothing on an empty table, so the first
            ' Vorgang gets 0 + 1 = 1. Otherwise it gets the next number, for example 7 after 6,
            ' counted across all Typ values.
            Dim nummer = If(context.Vorgaenge.Max(Function(v) CType(v.Nummer, Integer?)), 0) + 1
            Dim vorgang As New Vorgang With {.Typ = "RE", .Nummer = nummer, .Datum = New Date(2026, 12, 1), .SummeBrutto = 42.5D}
            ' The position's Typ and Nummer stay unset. EF copies them from the head through the
            ' relationship when saving.
            vorgang.Positionen.Add(New VorgangArtikel With {.Id = 1, .ArtNr = 1, .Bezeichnung = "Schraube", .Stk = 2})
            context.Vorgaenge.Add(vorgang)
            context.SaveChanges()
            Return vorgang
        End Using
    End Function

    Private Shared Function LadeAusDatenbank(vorgang As Vorgang) As Vorgang
        Using context = NewContext()
            ' Uses the repository, so Positionen come back filled and a missing Vorgang throws.
            Return VorgangRepository.LadeVorgang(context, vorgang.Typ, vorgang.Nummer)
        End Using
    End Function

    ''' <summary>Opens the Vorgang list from FormEF's menu and double-clicks the Vorgang's row.</summary>
    Private Shared Function ZeigeVorgang(vorgang As Vorgang) As VorgangForm
        StartFormEF().VorganglisteToolStripMenuItem.PerformClick()
        Dim liste = Opened(Of VorganglisteForm)()
        ' Matching by Nummer alone is enough, because every Vorgang written here takes the maximum
        ' plus one.
        Dim zeile = liste.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) vorgang.Nummer.Equals(r.Cells(liste.NummerDataGridViewTextBoxColumn.Index).Value))
        liste.DataGridView1.CurrentCell = zeile.Cells(0)
        ' Invokes the protected OnCellDoubleClick through reflection, which raises CellDoubleClick
        ' as a real double-click would. The list form then opens the row made current just above.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(liste.DataGridView1, {New DataGridViewCellEventArgs(0, zeile.Index)})
        Return Opened(Of VorgangForm)()
    End Function

    <Fact>
    Public Sub VorganglisteOeffnetGewaehltenVorgang()
        SchreibeVorgang()
        ' Two are written, so the picked row must be the second and not simply the first.
        Dim vorgang = SchreibeVorgang()

        Dim form = ZeigeVorgang(vorgang)

        Using context = NewContext()
            Assert.Equal(context.Vorgaenge.Count(), Opened(Of VorganglisteForm)().DataGridView1.Rows.Count)
        End Using
        Assert.Equal(vorgang.Nummer.ToString(), form.TextBoxNummer.Text)
    End Sub

    <Fact>
    Public Sub VorgangZeigtKopfUndPositionen()
        Dim vorgang = SchreibeVorgang()

        Dim form = ZeigeVorgang(vorgang)
        form.ButtonLade.PerformClick()

        Assert.Equal("RE", form.TextBoxTyp.Text)
        Assert.Equal(vorgang.Nummer.ToString(), form.TextBoxNummer.Text)
        Assert.Equal(vorgang.Datum, Date.Parse(form.TextBoxDatum.Text))
        Assert.Equal(42.5D, Decimal.Parse(form.TextBoxSummeBrutto.Text))
        Assert.Equal("Schraube", form.dgvArtikeln.Rows(0).Cells(form.Bezeichnung.Index).Value)
    End Sub

    <Fact>
    Public Sub ArtikelEinfuegenSpeichertNeuePosition()
        Dim vorgang = SchreibeVorgang()
        Using context = NewContext()
            ' Positions 1 and 3, as after deleting position 2: the new one must not take Id 3.
            context.Add(New VorgangArtikel With {.Typ = vorgang.Typ, .Nummer = vorgang.Nummer, .Id = 3, .ArtNr = 1})
            context.SaveChanges()
        End Using
        Dim form = ZeigeVorgang(vorgang)

        form.Button1.PerformClick()
        ' The two stored positions take rows 0 and 1, so the inserted one is row 2.
        Assert.Equal("BLA", form.dgvArtikeln.Rows(2).Cells(form.Bezeichnung.Index).Value)
        form.ButtonSave.PerformClick()

        ' Id 4 is one above the highest Id, 3. Counting positions plus one would give 2 + 1 = 3
        ' again.
        Dim neu = LadeAusDatenbank(vorgang).Positionen.Single(Function(p) p.Id = 4)
        Assert.Equal("BLA", neu.Bezeichnung)
        Assert.Equal(123D, neu.Preis_Brutto)
        Assert.Equal(1, neu.ArtNr)
    End Sub

    <Fact>
    Public Sub VorgangOhneDatensatzMeldetFehlerUndSchliesst()
        Dim vorgang = SchreibeVorgang()
        Dim form = ZeigeVorgang(vorgang)
        Using context = NewContext()
            ' Deleted after the form opened it, so the next load finds no row.
            context.Remove(context.Vorgaenge.Find(vorgang.Typ, vorgang.Nummer))
            context.SaveChanges()
        End Using

        ' The error box waits for a click: the timer closes it.
        Dim gemeldet = False
        ' A WinForms timer ticks on the UI thread, so it fires while the error box's modal loop
        ' pumps messages. Using stops it afterwards.
        Using timer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler timer.Tick, Sub()
                                       Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Fehler")
                                       If box Is Nothing Then Return
                                       gemeldet = True
                                       box.Close()
                                   End Sub
            ' Blocks in the error box until the timer closes it. The form is then expected to have
            ' disposed itself.
            form.LadeVorgang(vorgang)
        End Using

        Assert.True(gemeldet)
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub SpeichernSchreibtKopfUndPositionen()
        Dim vorgang = SchreibeVorgang()
        Dim form = ZeigeVorgang(vorgang)

        ' Focus moves into the text box and then to the button, so its binding writes 99 to the
        ' Vorgang before the click, as a user tabbing away would.
        form.TextBoxSummeBrutto.Focus()
        form.TextBoxSummeBrutto.Text = "99"
        form.dgvArtikeln.Rows(0).Cells(form.Stk.Index).Value = 7D
        form.ButtonSave.Focus()
        form.ButtonSave.PerformClick()

        Dim gespeichert = LadeAusDatenbank(vorgang)
        Assert.Equal(99D, gespeichert.SummeBrutto)
        Assert.Equal(7D, gespeichert.Positionen.Single().Stk)
    End Sub
End Class
