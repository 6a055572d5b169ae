' The project's resources that the code reads (My.Resources.suturno); its generated resources
' file is not among the files. The icon is a blank placeholder.
Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("MelteTix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property suturno() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("suturno"), System.Drawing.Icon)
            End Get
        End Property

    End Module

End Namespace
