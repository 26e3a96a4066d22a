' A main form that builds a database context when it loads, shows how many articles it holds, and
' opens list forms from its menu items. Each handler catches any exception and shows its message
' and stack trace in a dialog.
Imports IntraSell_EF

Public Class FormEF

    ''' <summary>
    ''' Passed unchanged to the context each time LadeContext runs.
    ''' </summary>
    Dim connString = "Server=localhost; User ID=root; Password=<password>; Database=intrasell_daten_2; SslMode = none"

    Dim Context As IntraSellContext

    Sub LadeContext()
        ' Replaces any earlier context, so Context stays Nothing until the form has loaded.
        Context = New IntraSellContext(connString)
    End Sub


    Private Sub FormEF_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' Must run before the count is read, or Context is Nothing and the Catch reports the
            ' error.
            Me.LadeContext()
            'Artikel Count angezeigt
            lblAnzahlArtikel.Text = "Anzahl Artikel " & Context.Artikeln.Count
 
        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " & ex.Message _
            & vbCrLf & ex.StackTrace, "Fehler")
        End Try

    End Sub

    Private Sub ArtikellisteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArtikellisteToolStripMenuItem.Click
        Try
            'Anzeige der Liste der Artikel
            ArtikelForm.Show()

        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " & ex.Message _
            & vbCrLf & ex.StackTrace, "Fehler")
        End Try
    End Sub

    Private Sub VorganglisteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VorganglisteToolStripMenuItem.Click
        ' Anzeige der Liste der Vorgänge

        Try

            VorganglisteForm.Show()

        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " & ex.Message _
            & vbCrLf & ex.StackTrace, "Fehler")
        End Try

    End Sub

    Private Sub VorgangToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VorgangToolStripMenuItem.Click
        ' Anzeige der Vorgänge
        Try
          
            ' Opens the same form as the Vorgangliste menu item.
            VorganglisteForm.Show()

        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " & ex.Message _
            & vbCrLf & ex.StackTrace, "Fehler")
        End Try
    End Sub
End Class
