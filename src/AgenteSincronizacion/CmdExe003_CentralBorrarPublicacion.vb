''' <summary>
''' CENTRAL. Borrar una publicación (carpeta y registro) si las reglas de AccionesPublicaciones.PuedoBorrar lo permiten.
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe003_CentralBorrarPublicacion
    Inherits CmdDTO003_CentralBorrarPublicacion

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        Me.CadenaError = ""

        'COMPROBAR PERMISO:
        Dim RetornoPermisos As String = CmdExe104_AccessControl.PuedoAcceder(ComandosDeSesion)
        ' A non-empty answer from PuedoAcceder means access is denied. Its text becomes the error
        ' and the connection is flagged to close, before any database read.
        If RetornoPermisos <> "" Then
            Me.CadenaError = RetornoPermisos
            ForzarCierreConexion = True
            Return
        End If

        Try
            ' The stored record must match the request header: Marca and Aplicacion ignoring case,
            ' Empresa exactly. The first mismatch becomes the error, and nothing is deleted.
            Dim Publicacion As BD_Publicacion = MiAplicacion.Instancia.BaseDatos.CentralLeerPublicacion(Me.IdPublicacion)
            If Publicacion Is Nothing Then
                Me.CadenaError = "NO EXISTE LA PUBLICACIÓN ESPECIFICADA"
            ElseIf (String.Compare(Publicacion.Marca, Me.Marca, True) <> 0) Then
                Me.CadenaError = "MARCA INCORRECTA"
            ElseIf (String.Compare(Publicacion.Aplicacion, Me.Aplicacion, True) <> 0) Then
                Me.CadenaError = "APLICACIÓN INCORRECTA"
            ElseIf (Publicacion.Empresa <> Me.Empresa) Then
                Me.CadenaError = "NÚMERO DE EMPRESA INCORRECTA"
            Else
                ' Deletion runs only when PuedoBorrar returns an empty string. BorrarPublicacion's
                ' own result string then becomes the error, so an empty CadenaError means both
                ' steps passed.
                Me.CadenaError = AccionesPublicaciones.PuedoBorrar(Publicacion, Me.Marca, Me.Aplicacion, Me.Empresa, AccionesPublicaciones.MargenPermanenciaPublicacion)
                If Me.CadenaError = "" Then Me.CadenaError = AccionesPublicaciones.BorrarPublicacion(Publicacion)
            End If
        Catch ex As Exception
            Me.CadenaError = ex.Message()
        End Try
    End Sub

End Class
