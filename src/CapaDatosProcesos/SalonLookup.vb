''' <summary>
''' Salon maintenance: the salon header and, by flag, its line tables: 1 price types by shift,
''' 2 opening articles, 3 opening articles per diner, 4 levels and 5 table ranges.
''' </summary>
Public Class SalonLookup
    Inherits CapaUtil.zMantenimiento

    Public DatosSalon As CapaDatos.DsSalones.SalonesRow

    Public Sub New(ByVal ConTiposPrecio As Boolean, ByVal ConPlusApertura As Boolean, ByVal ConAperturaPax As Boolean,
                   ByVal ConNiveles As Boolean, ByVal ConRangoMesas As Boolean)
        MyBase.New(0)
        EnlaceCabecera(New CapaDatos.DsSalones.SalonesDataTable)
        If ConTiposPrecio Then EnlaceLineas(1, New CapaDatos.DsSalones.SalonesTipoPrecioDataTable)
        If ConPlusApertura Then EnlaceLineas(2, New CapaDatos.DsSalones.SalonesPlusAperturaDataTable)
        If ConAperturaPax Then EnlaceLineas(3, New CapaDatos.DsSalones.SalonesAperturaPaxDataTable)
        If ConNiveles Then EnlaceLineas(4, New CapaDatos.DsSalones.SalonesNivelesDataTable)
        If ConRangoMesas Then EnlaceLineas(5, New CapaDatos.DsSalones.SalonesRangoMesasDataTable)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        DatosSalon = dr
    End Sub

    ''' <summary>
    ''' Every salon's code and description.
    ''' </summary>
    Public Shared Function TablaSalones() As DataTable
        Dim Tabla As New DataTable("Salones")
        Using ta As New CapaUtil.zTableAdapter
            ta.Fill(Tabla, "Codigo, Descripcion", "Salones", "", "Codigo")
        End Using
        Return Tabla
    End Function

    ''' <summary>
    ''' The salon's description, "" when it does not exist.
    ''' </summary>
    Public Shared Function GetSalonName(ByVal Codigo As Decimal) As String
        Using ta As New CapaUtil.zTableAdapter
            Dim Descripcion As Object = ta.EjecutarEscalarConParametros("SELECT Descripcion FROM Salones WHERE Codigo = @Codigo",
                                                                        New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Codigo", Codigo)})
            If Descripcion Is Nothing OrElse IsDBNull(Descripcion) Then Return ""
            Return Descripcion.ToString
        End Using
    End Function

End Class
