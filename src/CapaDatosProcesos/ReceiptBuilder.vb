''' <summary>
''' Reads an article's size and colour dimensions from Articulos_TyC_Definicion and shapes them into
''' SAC dimension objects wrapped in an ItemSacSet. The rows come sorted by dimension number and
''' then by visual position, and the grouping below keeps both orders.
''' </summary>
Public Class ReceiptBuilder

    Private _session As SessionContext
    Private _priceRules As PriceRules
    Private _orderMapper As ArticleOrderMapper

    ''' <summary>
    ''' The size/colour dimensions of an article (Articulos_TyC_Definicion: up to three, NumD 1-3,
    ''' each with its values in their visual order); NotFound when it has none.
    ''' </summary>
    Public Function ObtenerDimensionesSAC(ByVal ArtCode As Long) As IResultSet(Of ItemSacSet.ItemSacStatus, ItemSacData)
        Dim tabla As New DataTable
        Using ta As New CapaUtil.zTableAdapter
            ta.FillConParametros(tabla, "NumD, IdLinea, Posicion_Visual, Descripcion", "Articulos_TyC_Definicion", "Codigo=@Codigo",
                                 New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", ArtCode)}, "NumD, Posicion_Visual")
        End Using
        If tabla.Rows.Count = 0 Then Return New ItemSacSet(ItemSacSet.ItemSacStatus.NotFound)
        Dim dimensiones As New List(Of BrabeRo.WebLink_Comandos_InOut.SAC_DimensionInfo)
        ' GroupBy keeps the order in which keys first appear, so the dimensions come out by NumD
        ' with their values still in Posicion_Visual order. For example, rows (1,a), (1,b), (2,c)
        ' give two dimensions, the first holding a and b.
        For Each grupo In tabla.Rows.Cast(Of DataRow).GroupBy(Function(r) CInt(r("NumD")))
            Dim dimension As New BrabeRo.WebLink_Comandos_InOut.SAC_DimensionInfo With {.Active = True, .Index = grupo.Key}
            For Each fila As DataRow In grupo
                ' A null visual position becomes 0, and a null description becomes an empty string
                ' through ToString.
                dimension.Values.Add(New BrabeRo.WebLink_Comandos_InOut.SAC_DimensionInfo_Value With {.Description = fila("Descripcion").ToString(), .LineId = CInt(fila("IdLinea")),
                                                                       .OrderId = If(IsDBNull(fila("Posicion_Visual")), 0, CInt(fila("Posicion_Visual")))})
            Next
            dimensiones.Add(dimension)
        Next
        Return New ItemSacSet(New ItemSacData(ArtCode, dimensiones, ""))
    End Function
End Class
