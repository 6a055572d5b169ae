''' <summary>
''' Pairs the supplements profiles input and output types with its WebLink command ID.
''' </summary>
Public Class GetSupplementsProfilesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetSupplementsProfiles, BrabeRo.WebLink_Comandos_InOut.wsOutputGetSupplementsProfiles)


    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_getSupplementsProfiles
        End Get
    End Property

    ''' <summary>
    ''' The supplement profiles with their code between Profile1 and Profile2, each with its name
    ''' and the articles of its lines; a failed read answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputGetSupplementsProfiles, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputGetSupplementsProfiles, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim Cabeceras As New DataTable
        ' Reads only Codigo, ordered by Codigo, with inclusive bounds: Profile1 3 and Profile2 7
        ' take codes 3 to 7, while Profile1 above Profile2 matches nothing and leaves an empty
        ' list.
        If Not New SessionContext().FillTable(Cabeceras, "Codigo", "Perfil_Suplementos_Cabecera", "Codigo BETWEEN @Perfil1 AND @Perfil2",
                                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Perfil1", pInputParam.Profile1), New SqlClient.SqlParameter("@Perfil2", pInputParam.Profile2)}, "Codigo") Then
            pOutputParam.ErrorMessage = "ERROR AL LEER LOS PERFILES DE SUPLEMENTOS"
            Exit Sub
        End If
        ' The list is assigned only after the read succeeds, so the error reply above never gets
        ' it from here.
        pOutputParam.SupplementsProfiles = New List(Of BrabeRo.WebLink_Comandos_InOut.SupplementsProfile)
        For Each Fila As DataRow In Cabeceras.Rows
            Dim Perfil As New PerfilesSuplementos(True, False) With {.MostrarMensajesError = False}
            ' A code the header query listed but Leer cannot load is skipped silently, with no
            ' error in the reply.
            If Not Perfil.Leer(CDec(Fila("Codigo"))) Then Continue For
            ' A null Descripcion becomes "" rather than being passed on as null.
            Dim Salida As New BrabeRo.WebLink_Comandos_InOut.SupplementsProfile With {.Id = CInt(Perfil.Cabecera.Codigo), .Name = If(Perfil.Cabecera.IsNull("Descripcion"), "", Perfil.Cabecera.Descripcion),
                                                                                      .Supplements = New List(Of BrabeRo.WebLink_Comandos_InOut.Supplement)}
            ' An empty filter takes every line, sorted by Linea, so supplements come out in line
            ' order.
            For Each Linea As DataRow In Perfil.Lin(1).Select("", "Linea")
                ' Lines with no Cod_Articulo are left out, so a profile can come back with an
                ' empty Supplements list.
                If Not Linea.IsNull("Cod_Articulo") Then Salida.Supplements.Add(New BrabeRo.WebLink_Comandos_InOut.Supplement With {.ArtCode = CLng(Linea("Cod_Articulo"))})
            Next
            ' Profiles are added in the Codigo order of the header query.
            pOutputParam.SupplementsProfiles.Add(Salida)
        Next
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputGetSupplementsProfiles
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputGetSupplementsProfiles With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub


End Class
