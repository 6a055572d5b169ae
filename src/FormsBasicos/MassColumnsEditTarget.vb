''' <summary>
''' One target of the mass column edit (MassColumnsEditForm): the selected rows of a grid, or every
''' row of a data table, whose column takes the value typed; the table gives the column's length.
''' </summary>
Public Class MassColumnsEditTarget

    Private ReadOnly Tabla As String
    Private ReadOnly Grid As Infragistics.Win.UltraWinGrid.UltraGrid
    Private ReadOnly Datos As DataTable

    Public Sub New(ByVal Tabla As String, ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid)
        Me.Tabla = Tabla
        Me.Grid = Grid
    End Sub

    Public Sub New(ByVal Datos As DataTable)
        Me.Tabla = Datos.TableName
        Me.Datos = Datos
    End Sub

    ''' <summary>
    ''' The length of a text column of the table in the database (0 when unknown).
    ''' </summary>
    Public Function Longitud_Columna(ByVal Columna As String) As Integer
        Return CapaUtil.zClsAplicacion.Sql.MaxLengthColumnaString(Tabla, Columna)
    End Function

    Public Sub Modificar_Registro_UltraGrid(ByVal Columna As String, ByVal Valor As Object)
        For Each Fila As Infragistics.Win.UltraWinGrid.UltraGridRow In Grid.Selected.Rows
            Fila.Cells(Columna).Value = Valor
        Next
    End Sub

    Public Sub Modificar_Registro_DataSource(ByVal Columna As String, ByVal Valor As Object)
        For Each Fila As DataRow In Datos.Rows
            If Fila.RowState <> DataRowState.Deleted Then Fila(Columna) = Valor
        Next
    End Sub

End Class
