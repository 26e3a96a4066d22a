' Shows articles with their category in a bound list and writes edits back through one shared
' context. The context lives as long as the form: load fills the list, save persists the tracked
' changes and reloads, and disposing the form disposes the context.
Imports IntraSell_EF

Public Class ArtikelForm

    Private connString = "Server=localhost; User ID=root; Password=<password>; Database=intrasell_daten_2"
    Private context As IntraSellContext = New IntraSellContext(connString)

    Private Sub ArtikelForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            LoadData()
        Catch ex As Exception
            MessageBox.Show("Ein Fehler ist passiert: " + ex.Message + vbCrLf + ex.StackTrace, "Fehler")
        End Try
    End Sub

    Private Sub ArtikelForm_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        context.Dispose()
    End Sub


    Sub LoadData()
        ' Creates the schema if the database is missing, so the query below has tables to read.
        Me.context.Database.EnsureCreated()

        ' Include loads each article's category eagerly. ToList gives the binding tracked
        ' entities, so grid edits reach SaveChanges.
        ArtikelBindingSource.DataSource = (From a In context.Artikeln.Include(Function(a) a.Kategorie) Select a).ToList()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub ButtonSpeichern_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        context.SaveChanges()
        ' Reloading rebinds the list to current database rows after saving.
        LoadData()
    End Sub

End Class
