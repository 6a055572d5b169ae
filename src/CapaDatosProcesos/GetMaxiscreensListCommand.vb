Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Returns the same sID as GetMaxiscreensListSecondCommand, with identical input and output types.
''' </summary>
Public Class GetMaxiscreensListCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetMaxiscreensList, wsOutputGetMaxiscreensList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "maxscreenlist.get"
        End Get
    End Property

    ''' <summary>
    ''' Every maxi-screen (MaxiPantalla_Cabecera): code, description, width and display type; a
    ''' failed read answers the error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetMaxiscreensList, pOutputParam As wsOutputGetMaxiscreensList, pSession As CapaUtil.IBdpSocketSessionInfo)
        Dim Cabeceras As New DataTable
        ' The filter is empty and no parameters are bound, so every header row is read. On a False
        ' return only ErrorMessage is set, and Maxipantallas stays unassigned.
        If Not New SessionContext().FillTable(Cabeceras, "Codigo, Descripcion, Ancho, Tipo_Visualizacion", "MaxiPantalla_Cabecera", "", New List(Of SqlClient.SqlParameter), "Codigo") Then
            pOutputParam.ErrorMessage = "ERROR AL LEER LAS MAXIPANTALLAS"
            Exit Sub
        End If
        ' The list is created only after a successful read, so a table with no rows answers an
        ' empty list rather than none.
        pOutputParam.Maxipantallas = New List(Of Maxipantalla)
        For Each Fila As DataRow In Cabeceras.Rows
            ' Codigo is converted directly and so must not be null. A null Descripcion, Ancho or
            ' Tipo_Visualizacion falls back to "", 0 or 0; for example, a row with no width gives
            ' Ancho 0.
            pOutputParam.Maxipantallas.Add(New Maxipantalla With {.Codigo = CDec(Fila("Codigo")), .Descripcion = If(Fila.IsNull("Descripcion"), "", CStr(Fila("Descripcion"))),
                                                                  .Ancho = If(Fila.IsNull("Ancho"), 0D, CDec(Fila("Ancho"))), .TipoVisualizacion = If(Fila.IsNull("Tipo_Visualizacion"), 0, CInt(Fila("Tipo_Visualizacion")))})
        Next
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetMaxiscreensList
        ' The output carries only the error text and no list.
        Return New wsOutputGetMaxiscreensList With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub

End Class
