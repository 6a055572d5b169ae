''' <summary>
''' Pairs the create-subfamily input and output types with the WebLink command ID below.
''' </summary>
Public Class CreateSubfamilyCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputCreateSubfamily, BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_crearSubFamiliaArticulos
        End Get
    End Property

    ''' <summary>
    ''' Creates the subfamily with its code and description (or, asked to overwrite, renames the one that
    ''' exists); a code out of range, an existing subfamily or a failed save answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputCreateSubfamily, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily, pSession As CapaUtil.IBdpSocketSessionInfo)
        If pInputParam.Code < 1 OrElse pInputParam.Code > 999999 Then
            pOutputParam.ErrorMessage = String.Format("LA SUBFAMILIA {0} ESTÁ FUERA DE RANGO", pInputParam.Code)
            Exit Sub
        End If
        Dim Datos As New SubfamilyLookup With {.MostrarMensajesError = False}
        If Datos.Leer(pInputParam.Code) Then
            If Not pInputParam.Overwrite Then
                pOutputParam.ErrorMessage = String.Format("LA SUBFAMILIA {0} YA EXISTE", pInputParam.Code)
                Exit Sub
            End If
        Else
            Datos.Nuevo(pInputParam.Code)
        End If
        Datos.Cabecera.Descripcion = If(pInputParam.Description, "")
        Datos.RellenaNulosCabecera()
        If Not Datos.Grabar(False, True, True, True) Then
            pOutputParam.ErrorMessage = String.Format("NO HA SIDO POSIBLE GRABAR LA SUBFAMILIA {0}", pInputParam.Code)
        End If
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub


End Class
