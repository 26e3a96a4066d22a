Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("IntraSell_EF_App_Framework.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property intrasell_daten_2_ConnectionString() As String
            Get
                Return ResourceManager.GetString("intrasell_daten_2_ConnectionString")
            End Get
        End Property
    End Module
End Namespace
