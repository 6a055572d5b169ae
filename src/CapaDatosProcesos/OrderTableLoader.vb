' Result of loading order headers: a mode and the loaded Comandas_Cabecera table.
Partial Public Class OrderTableLoader
    Implements IResultSet(Of OrderTableLoader.OrderLoadMode, CapaDatos.DsComandas.Comandas_CabeceraDataTable)

    Private _mode As OrderLoadMode
    Private _request As String
    Private _table As CapaDatos.DsComandas.Comandas_CabeceraDataTable

    ''' <summary>
    ''' The negative values mark an error or a cancellation; None is 0, the default.
    ''' </summary>
    Public Enum OrderLoadMode
        [Error] = -2
        Cancelled = -1
        None = 0
        Active = 1
    End Enum

End Class
