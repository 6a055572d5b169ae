Imports BrabeRo.wsi
Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Answers getlist.tav; its types come from WebLink_Comandos_InOut.
''' </summary>
Public Class GetTavListCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetTAVList, wsOutputGetTAVList)

    ''' <summary>
    ''' The command identifier that requests carry to reach this handler.
    ''' </summary>
    Public Overrides ReadOnly Property sID As String
        Get
            Return "getlist.tav"
        End Get
    End Property

    ''' <summary>
    ''' The VAT rates (Iva): code, rate and surcharge; a failed read answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetTAVList, pOutputParam As wsOutputGetTAVList, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim Tipos As New CapaDatos.DsIva.IvaDataTable
        ' ObtenerTiposIva fills Tipos and reports success. On False the answer carries only the
        ' error text, with no rows added and NumberItems left unset.
        If Not New DocumentTemplate().ObtenerTiposIva(Tipos) Then
            pOutputParam.ErrorMessage = "ERROR AL LEER LOS TIPOS DE IVA"
            Exit Sub
        End If
        For Each Tipo As CapaDatos.DsIva.IvaRow In Tipos.Rows
            ' A null Iva or Recargo column becomes 0 instead of failing the row, so a rate with no
            ' surcharge gives Surcharge 0. Codigo goes through CInt, which rounds a fractional
            ' code.
            pOutputParam.TAVListData.Add(New TAVListDataType With {.Code = CInt(Tipo.Codigo), .TAV = If(Tipo.IsNull("Iva"), 0D, Tipo.Iva), .Surcharge = If(Tipo.IsNull("Recargo"), 0D, CDec(Tipo("Recargo")))})
        Next
        ' NumberItems is taken from the list after filling, so it matches the rows returned.
        pOutputParam.NumberItems = pOutputParam.TAVListData.Count
    End Sub

    ''' <summary>
    ''' Builds the answer for a failed run, carrying only the error text.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetTAVList
        Return New wsOutputGetTAVList With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
