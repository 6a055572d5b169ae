''' <summary>
''' Lists the rows of the Terminales table as number-and-name pairs in the reply; a failed read
''' answers a fixed error text and adds nothing.
''' </summary>
Public Class GetPosListCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputGetPOSList, BrabeRo.WebLink_Comandos_InOut.wsOutputGetPOSList)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_GetPOSList"
        End Get
    End Property

    ''' <summary>
    ''' Every point of sale (Terminales): code and description; a failed read answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.wsInputGetPOSList, pOutputParam As BrabeRo.WebLink_Comandos_InOut.wsOutputGetPOSList, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim Terminales As New DataTable
        ' FillTable reads Codigo and Descripcion from Terminales with an empty filter and no
        ' parameters; a False result means the read failed.
        If Not New SessionContext().FillTable(Terminales, "Codigo, Descripcion", "Terminales", "", New List(Of SqlClient.SqlParameter), "Codigo") Then
            ' The reply then carries only this fixed text, and POSList is left as it was.
            pOutputParam.ErrorMessage = "ERROR AL LEER LOS TERMINALES"
            Exit Sub
        End If
        For Each Fila As DataRow In Terminales.Rows
            ' Codigo must convert with CInt, and a null Descripcion becomes an empty name; POSList
            ' must already exist, since rows are only appended to it.
            pOutputParam.POSList.Add(New BrabeRo.WebLink_Comandos_InOut.POSListInfo With {.POS = CInt(Fila("Codigo")), .POSName = If(Fila.IsNull("Descripcion"), "", CStr(Fila("Descripcion")))})
        Next
    End Sub

    ''' <summary>
    ''' Error reply with only ErrorMessage set.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.wsOutputGetPOSList
        Return New BrabeRo.WebLink_Comandos_InOut.wsOutputGetPOSList With {.ErrorMessage = sError}
    End Function

    ''' <summary>
    ''' No resources are held, so there is nothing to dispose.
    ''' </summary>
    Public Overrides Sub onDispose()
    End Sub
#End Region

End Class
