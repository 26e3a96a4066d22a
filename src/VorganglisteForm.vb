Imports IntraSell_EF

Public Class VorganglisteForm

    Private connString = My.Resources.intrasell_daten_2_ConnectionString
    ''' <summary>
    ''' One context lives as long as the form and is disposed in the Disposed handler. The listed
    ''' entities stay tracked by it.
    ''' </summary>
    Private context As IntraSellContext = New IntraSellContext(connString)

    Private Sub VorganglisteForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Loads every Vorgang without its positions. A failure, such as an unreachable server,
            ' shows a box titled Fehler instead of closing the form.
            VorgangBindingSource.DataSource = context.Vorgaenge.ToList()
        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " + ex.Message + vbCrLf + ex.StackTrace, "Fehler")
        End Try
    End Sub

    Private Sub VorganglisteForm_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        context.Dispose()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Try
            'Anzeige des gewählten Vorgangs
            VorgangForm.Show()
            ' The default instance is shown first. It then receives the grid's current Vorgang,
            ' which is Nothing when the list has no current row.
            VorgangForm.LadeVorgang(VorgangBindingSource.Current)
        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " + ex.Message + vbCrLf + ex.StackTrace, "Fehler")
        End Try
    End Sub

End Class
