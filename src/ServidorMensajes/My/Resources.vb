' The program's resources that the code reads (its generated resources file is not among the
' files): the connected/disconnected tray icons and two pictures. The art is a blank placeholder.
Namespace My.Resources

    Friend Module Resources

        ''' <summary>
        ''' Created on the first read of ResourceManager and then reused by the resource properties
        ''' below.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    ' Looks up the compiled resources named ServidorMensajes.Resources in the same
                    ' assembly as this module. If that name differs from the embedded one, the
                    ' GetObject lookups fail.
                    resourceMan = New Global.System.Resources.ResourceManager("ServidorMensajes.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' GetObject returns Nothing for a name it does not hold, and CType passes Nothing through.
        ''' A renamed resource therefore appears as a Nothing icon or bitmap rather than an error
        ''' here.
        ''' </summary>
        Friend ReadOnly Property iconosmconectado() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("iconosmconectado"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property iconosmdesconectado() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("iconosmdesconectado"), System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property c_azul03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("c_azul03"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property msnin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("msnin"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
