''' <summary>
''' Handles the create-subfamily request by giving a SubfamilyLookup record to
''' CreateFamilyCommand.Grabar, the same save path a family takes, with "SUBFAMILIA" naming the
''' record in its messages. Grabar checks the code range, reads the code, then refuses or overwrites
''' an existing record, fills in the description, and saves; the text it returns becomes the
''' answer's ErrorMessage.
''' </summary>
Public Class CreateSubfamilyCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputCreateSubfamily, BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily)

    Public Overrides ReadOnly Property sID As String
        Get
            Return BrabeRo.BdpSockets_Enumerados.Comando.WebLink_crearSubFamiliaArticulos
        End Get
    End Property

    ''' <summary>
    ''' Creates the subfamily with its code and description (or, asked to overwrite, renames the
    ''' one that exists), as CreateFamilyCommand does a family.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputCreateSubfamily, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim Datos As New SubfamilyLookup With {.MostrarMensajesError = False}
        ' A Nothing description is saved as an empty string, and an ErrorMessage of "" means the
        ' save went through. For example, code 1000000 answers "LA SUBFAMILIA 1000000 ESTÁ FUERA
        ' DE RANGO" without reading anything.
        pOutputParam.ErrorMessage = CreateFamilyCommand.Grabar(Datos, pInputParam.Code, pInputParam.Overwrite, "SUBFAMILIA", Sub() Datos.Cabecera.Descripcion = If(pInputParam.Description, ""))
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputCreateSubfamily With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub


End Class
