Imports IntraSell_EF

Public Class VorgangForm
    Dim connString = My.Resources.intrasell_daten_2_ConnectionString
    Dim context As New IntraSellContext(connString)
    Dim aktuellerVorgang As Vorgang
    Private Sub Vorgang_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Friend Sub LadeVorgang(selVorgang As Vorgang)
        Try
            ' Reload through this form's context, so ButtonSave's SaveChanges writes the loaded
            ' Vorgang.
            aktuellerVorgang = VorgangRepository.LadeVorgang(context, selVorgang.Typ, selVorgang.Nummer)
            DataBind()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub DataBind()
        VorgangBindingSource.DataSource = aktuellerVorgang
        PositionenBindingSource.DataSource = aktuellerVorgang.Positionen
    End Sub

    Private Sub ButtonLade_Click(sender As Object, e As EventArgs) Handles ButtonLade.Click
        DataBind()
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        ' Commit pending edits from the text boxes and grid to the entities first, or SaveChanges
        ' misses them.
        VorgangBindingSource.EndEdit()
        PositionenBindingSource.EndEdit()
        context.SaveChanges()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim intArt As New VorgangArtikel
        ' Next position Id is the count plus one, so three existing lines give Id 4.
        intArt.Id = aktuellerVorgang.Positionen.Count + 1
        intArt.Typ = aktuellerVorgang.Typ
        intArt.Nummer = aktuellerVorgang.Nummer
        intArt.ArtNr = 1
        intArt.Bezeichnung = "BLA"
        intArt.Preis_Brutto = 123
        ArtikelnBindingSource.Add(intArt)

    End Sub
End Class
