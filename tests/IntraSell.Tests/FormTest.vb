<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: the database is there, and every form a test opened is closed after it.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Sub New()
        Using context = NewContext()
            context.Database.EnsureCreated()
        End Using
    End Sub

    Protected Shared Function NewContext() As IntraSellContext
        Return New IntraSellContext(IntraSell_EF_App_Framework.My.Resources.intrasell_daten_2_ConnectionString)
    End Function

    ''' <summary>Shows the main window as My.Application does.</summary>
    Protected Shared Function StartFormEF() As FormEF
        Dim main As New FormEF()
        main.Show()
        Return main
    End Function

    Protected Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Class
