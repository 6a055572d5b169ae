''' <summary>
''' Pairs the create-family input and output types with the WebLink command ID below.
''' </summary>
Public Class CreateFamilyCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputCreateFamily, BrabeRo.WebLink_Comandos_InOut.wsOutputCreateFamily)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_crearFamiliaArticulos
        End Get
    End Property

    ''' <summary>
    ''' Creates the family with its code and description (or, asked to overwrite, renames the one
    ''' that exists); a code out of range, an existing family or a failed save answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputCreateFamily, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputCreateFamily, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim Datos As New FamilyLookup With {.MostrarMensajesError = False}
        pOutputParam.ErrorMessage = Grabar(Datos, pInputParam.Code, pInputParam.Overwrite, "FAMILIA", Sub() Datos.Cabecera.Descripcion = If(pInputParam.Description, ""))
    End Sub

    ''' <summary>
    ''' Saves the record of a family or subfamily code (1 to 999999), new or, when Sobrescribir,
    ''' the one that exists, with the description PonerDescripcion gives it: "" or the error.
    ''' </summary>
    Friend Shared Function Grabar(ByVal Datos As CapaUtil.zMantenimiento, ByVal Codigo As Long, ByVal Sobrescribir As Boolean, ByVal Nombre As String, ByVal PonerDescripcion As Action) As String
        If Codigo < 1 OrElse Codigo > 999999 Then Return String.Format("LA {0} {1} ESTÁ FUERA DE RANGO", Nombre, Codigo)
        If Datos.Leer(Codigo) Then
            If Not Sobrescribir Then Return String.Format("LA {0} {1} YA EXISTE", Nombre, Codigo)
        Else
            Datos.Nuevo(Codigo)
        End If
        PonerDescripcion()
        Datos.RellenaNulosCabecera()
        If Not Datos.Grabar(False, True, True, True) Then Return String.Format("NO HA SIDO POSIBLE GRABAR LA {0} {1}", Nombre, Codigo)
        Return ""
    End Function

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputCreateFamily
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputCreateFamily With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub


End Class
