''' <summary>
''' A printer's settings, read by its code from the Impresoras table.
''' </summary>
Public Class PrintSettings
    Public Impresora As CapaDatos.DsImpresoras.ImpresorasRow

    Public Function Leer(ByVal Codigo As Decimal) As Boolean
        Dim tabla As New CapaDatos.DsImpresoras.ImpresorasDataTable
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(tabla, "*", "Impresoras", "Codigo=@Codigo", New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
        End Using
        If tabla.Rows.Count = 0 Then Return False
        Impresora = CType(tabla.Rows(0), CapaDatos.DsImpresoras.ImpresorasRow)
        Return True
    End Function

    ''' <summary>
    ''' The Impresoras row of a printer, or Nothing when the code is not there (a print object made
    ''' from Nothing prints nothing).
    ''' </summary>
    Public Shared Function DatosImpresora(ByVal Codigo As Decimal) As CapaDatos.DsImpresoras.ImpresorasRow
        Dim Ajustes As New PrintSettings
        If Not Ajustes.Leer(Codigo) Then Return Nothing
        Return Ajustes.Impresora
    End Function
End Class
