Imports CapaDatos
Imports CapaUtil

''' <summary>
''' Turns the loaded profile's rows into display items for the two panels. The departments panel is
''' filled once, in the constructor. The articles panel is refilled on every department click.
''' Article clicks reach the order only after EstablecerEmisorMensajes has been called.
''' </summary>
Public Class VendingContainers
    Private WithEvents departmentsContainer As ContenedorDepartamentosVendingVer34
    Private WithEvents plusContainer As ContenedorPlusVendingVer34
#Region "Propiedades, Variables Privadas, Objetos"

    ''' <summary>
    ''' These settings are ReadOnly, so they can only be set when a VendingContainers is
    ''' constructed.
    ''' </summary>
    Private ReadOnly profileLoader As VendingProfileLoader
    Private ReadOnly profileName As String
    Private ReadOnly isPacksMode As Boolean
    Private ReadOnly vendingConfig As DsConfig_Vending.Config_VendingRow


    Private ReadOnly priceType As Decimal
    Private messageSink As PrepaidCardSaleProcessor

#End Region

    ''' <summary>
    ''' The order screen's departments and articles of the terminal's loaded profile (Tpv), at the
    ''' mode's price type, on its two panels: a touched department shows its articles, a touched
    ''' article joins the order.
    ''' </summary>
    Public Sub New(ByVal Config As DsConfig_Vending.Config_VendingRow, ByVal TipoPrecio As Decimal, ByVal Tpv As VendingTerminal,
                   ByVal Departamentos As ContenedorDepartamentosVendingVer34, ByVal Plus As ContenedorPlusVendingVer34)
        vendingConfig = Config
        priceType = TipoPrecio
        profileLoader = Tpv.clsCarga
        profileName = ""
        isPacksMode = False
        departmentsContainer = Departamentos
        plusContainer = Plus
        ' Without a loader the containers stay assigned but no departments are shown, so the
        ' departments panel is left empty.
        If profileLoader Is Nothing Then Return
        Dim Lista As New List(Of IDepartamentoTPVVisualizacion)
        For Each Dep As DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow In profileLoader.Departamentos()
            Dim Item As New DepartamentoTpvVisuaizacionNeutro
            Item.Descripcion = Dep.Descripcion
            ' A null background falls back to the style's department colour, while a null text
            ' colour becomes 0 rather than a style colour.
            Item.ColorFondoOLE = If(Dep.IsNull("Color_Fondo_Vending"), ClsEstiloVending.ObtenEstilo.DepartamentoColor, Dep.Color_Fondo_Vending)
            Item.ColorLetraOLE = If(Dep.IsNull("Color_Letra1_Vending"), 0, Dep.Color_Letra1_Vending)
            Item.drDatos = Dep
            Lista.Add(Item)
        Next
        ' Departments arrive in the order Departamentos returns them, which is sorted by Posicion.
        departmentsContainer.EstablecerDepartamentos(Lista, New DepartamentoTpvVisuaizacionNeutro, New DepartamentoTpvVisuaizacionNeutro)
    End Sub

    ''' <summary>
    ''' The order the touched articles join.
    ''' </summary>
    Public Sub EstablecerEmisorMensajes(ByVal Pedido As PrepaidCardSaleProcessor)
        messageSink = Pedido
    End Sub

    Private Sub departmentsContainer_clickDepartamento(dr As DataRow) Handles departmentsContainer.clickDepartamento
        Dim Dep As DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow = CType(dr, DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow)
        Dim Lista As New List(Of IPluTPVVisualizacion)
        ' The price type is clamped to the columns PVP1 to PVP5, so 0 gives PVP1, 3 gives PVP3 and
        ' 7 gives PVP5. CInt rounds half to even, so 2.5 gives PVP2.
        Dim Columna As String = "PVP" & CInt(Math.Min(Math.Max(priceType, 1), 5))
        For Each Art As DsArticulosTPVVending.VistaVendingArticulosPerfilRow In profileLoader.VistaVendingArticulos_PerfilDepartamento(Dep.Cod_Departamento)
            Dim Item As New PluTpvVisuaizacionNeutro
            Item.Descripcion = Art.Descripcion
            Item.ColorFondoOLE = If(Art.IsColor_Fondo_VendingNull, ClsEstiloVending.ObtenEstilo.PLUColor, Art.Color_Fondo_Vending)
            Item.ColorLetraOLE = If(Art.IsColor_Letra1_VendingNull, ClsEstiloVending.ObtenEstilo.PLUColorLetra, Art.Color_Letra1_Vending)
            ' An article with a null price column shows no price text. Otherwise the price is
            ' formatted by bDecPrecioParaTotal and followed by the style's currency.
            If Not Art.IsNull(Columna) Then Item.Precio = zDecimales.bDecPrecioParaTotal(CDec(Art(Columna))) & " " & ClsEstiloVending.ObtenEstilo.Moneda
            If Not Art.IsRuta_Grafico_VendingNull Then Item.RutaImagen = Art.Ruta_Grafico_Vending
            Item.drDatos = Art
            Lista.Add(Item)
        Next
        ' The tile size comes from the touched department, or 0 when it is null.
        plusContainer.EstablecerPLUS(Lista, If(Dep.IsNull("Tamanyo_PLUS_Vending"), 0D, Dep.Tamanyo_PLUS_Vending), New PluTpvVisuaizacionNeutro, New PluTpvVisuaizacionNeutro)
    End Sub

    Private Sub plusContainer_clickPLU(dr As DataRow, pluVending As PLUVendingVer34) Handles plusContainer.clickPLU
        ' Clicks made before EstablecerEmisorMensajes are ignored.
        If messageSink Is Nothing Then Return
        ' The order receives the unclamped priceType, not the column chosen for display.
        messageSink.AddArticleLine(CType(dr, DsArticulosTPVVending.VistaVendingArticulosPerfilRow), priceType)
    End Sub

End Class
