' A Windows Forms editor for one Vorgang and its positions, using one IntraSellContext for the
' form's whole lifetime. LadeVorgang loads the record through VorgangRepository and binds it, the
' save button writes bound edits through that context, and Disposed releases it. The buttons use
' aktuellerVorgang, so LadeVorgang must run first.
Imports IntraSell_EF

Public Class VorgangForm
    Dim connString = My.Resources.intrasell_daten_2_ConnectionString
    ''' <summary>
    ''' Loading and saving share this context, so edits to the entities it tracks are what
    ''' SaveChanges writes.
    ''' </summary>
    Dim context As New IntraSellContext(connString)
    Dim aktuellerVorgang As Vorgang
    Private Sub Vorgang_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub VorgangForm_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        context.Dispose()
    End Sub

    Friend Sub LadeVorgang(selVorgang As Vorgang)
        Try
            aktuellerVorgang = VorgangRepository.LadeVorgang(context, selVorgang.Typ, selVorgang.Nummer)
            DataBind()
        Catch ex As Exception
            ' Closed, so that no button acts on an empty or stale Vorgang.
            MessageBox.Show("Ein Fehler ist passiert: " + ex.Message + vbCrLf + ex.StackTrace, "Fehler")
            Close()
        End Try

    End Sub

    Private Sub DataBind()
        VorgangBindingSource.DataSource = aktuellerVorgang
        PositionenBindingSource.DataSource = aktuellerVorgang.Positionen
    End Sub

    Private Sub ButtonLade_Click(sender As Object, e As EventArgs) Handles ButtonLade.Click
        ' Rebinds the in-memory Vorgang only and does not query the database again.
        DataBind()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' EndEdit pushes pending edits from the bound controls into the entities, so SaveChanges
        ' sees them.
        VorgangBindingSource.EndEdit()
        PositionenBindingSource.EndEdit()
        context.SaveChanges()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim neuerArtikel As New VorgangArtikel
        ' Next position Id is the highest Id plus one, so lines 1, 2 and 4 give Id 5.
        neuerArtikel.Id = aktuellerVorgang.Positionen.Select(Function(p) p.Id).DefaultIfEmpty().Max() + 1
        ' Copying Typ and Nummer ties the new line to the loaded Vorgang.
        neuerArtikel.Typ = aktuellerVorgang.Typ
        neuerArtikel.Nummer = aktuellerVorgang.Nummer
        neuerArtikel.ArtNr = 1
        neuerArtikel.Bezeichnung = "BLA"
        neuerArtikel.Preis_Brutto = 123
        ArtikelnBindingSource.Add(neuerArtikel)

    End Sub
End Class
