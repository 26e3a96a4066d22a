Imports System.Data.Common
Imports IntraSell_EF
Imports Microsoft.EntityFrameworkCore
Public Class FormEF
    Private connString = "Server=localhost; User ID=root; Password=<PASSWORD>; Database=intrasell_daten_2"
    Private Sub FormEF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim ctx As New IntraSellContext(connString)

            ' Count runs the database query, so connection or login failures surface here and
            ' reach the message box.
            lblAnzahlArtikel.Text = "Anzahl Artikel " & ctx.Artikeln.Count
        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " & ex.Message & vbCrLf & ex.StackTrace, "Fehler")
        End Try

    End Sub

    Private Sub ArtikellisteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArtikellisteToolStripMenuItem.Click
        Try
            ' Uses the default form instance, so repeated clicks reuse the open window.
            ArtikelForm.Show()
        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " & ex.Message & vbCrLf & ex.StackTrace, "Fehler")
        End Try

    End Sub
End Class
