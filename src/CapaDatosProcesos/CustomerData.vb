Public Class CustomerData
    Private _priceRules As PriceRules

    ''' <summary>
    ''' Datos del cliente.
    ''' </summary>
    Public Class CustomerInfo
        Public Property Name As String
        Public Property Surname As String
        Public Property Address As String
        Public Property City As String
        Public Property PostalCode As String
        Public Property Phone As String
        Public Property Email As String
        Public ReadOnly Property FullName As String
    End Class

    ''' <summary>
    ''' The base filter of a profile's article search, in City: the profile and the article and
    ''' department ranges, bound as @PerfilSolicitado, @ArtIni, @ArtFin, @DeptInI and @DeptFin,
    ''' on the search table SeleccionArticulosPerfil. The other criteria name no column of it.
    ''' </summary>
    Public Function Selecc_Suministros_filtradoDB(ByVal idPerfil As Integer, ByVal artIni As Long, ByVal artFin As Long, ByVal deptIni As Integer, ByVal deptFin As Integer,
                                                  ByVal tipoPrecio As BrabeRo.WebLink_Enums.ArticlePriceType, ByVal idTipoActAduanas As Integer,
                                                  ByVal MostrarTecladoManual As Boolean, ByVal MostrarOpcionistas As Boolean, ByVal FechaTyC As Date) As CustomerInfo
        Return New CustomerInfo With {.City = "SeleccionArticulosPerfil.Perfil = @PerfilSolicitado" &
                                              " AND SeleccionArticulosPerfil.Cod_Articulo BETWEEN @ArtIni AND @ArtFin" &
                                              " AND SeleccionArticulosPerfil.Cod_Depto_Venta BETWEEN @DeptInI AND @DeptFin"}
    End Function

End Class
