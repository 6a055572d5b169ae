' Accumulates invoice lines into VAT breakdowns. InfoDesgloseIVA_NoExenta groups taxed lines by
' VAT percentage, and each group is an InfoDesgloseIVA_NoExentaItem. Each item adds every line to
' four of its nine InfoDesgloseIVA_Vector accumulators, one for each pairing of sale kind (total,
' product, service) with VAT regime (any, own, forced general). The Filtra* methods read base, VAT
' and RE amounts back through SeleccionaVector, and give 0 for a pairing that no line has reached.
' InfoDesgloseIVA_Exenta keeps plain running base totals for exempt lines, split into products and
' services.
Imports ControlFiscal.MetodosExtension

Public Class InfoDesgloseIVA_NoExentaItem

    ''' <summary>
    ''' Both rates come from the line that created the item; AddLinea does not compare the RE rate
    ''' of later lines, so the item reports the first line's RE.
    ''' </summary>
    Public PorcentajeIVA As Decimal

    Public PorcentajeRE As Decimal

    ''' <summary>
    ''' These four flags only ever go from False to True in AddLinea, and SeleccionaVector uses them
    ''' to answer Nothing for combinations with no data.
    ''' </summary>
    Public ReadOnly Property TieneDatosRegimenPropio As Boolean

    Public ReadOnly Property TieneDatosRegimenForzado As Boolean

    Public ReadOnly Property TieneDatosProducto As Boolean

    Public ReadOnly Property TieneDatosServicio As Boolean

    '--------------------------------------------------------------
    'En las siguientes propiedades
    'El primer "Total", "Producto", "Servicio" se refiere a que las bases
    'corresponden a las ventas a las que se aplica cada tipo de IVA
    'El segundo indica a que regimen se aplica el IVA
    '--------------------------------------------------------------
    Private TotalEnCualquierRegimen As New InfoDesgloseIVA_Vector
    Private TotalEnRegimenPropio As New InfoDesgloseIVA_Vector
    Private TotalEnRegimenGeneralForzado As New InfoDesgloseIVA_Vector

    Private ProductosEnCualquierRegimen As New InfoDesgloseIVA_Vector
    Private ProductosEnRegimenPropio As New InfoDesgloseIVA_Vector
    Private ProductosEnRegimenGeneralForzado As New InfoDesgloseIVA_Vector

    Private ServiciosEnCualquierRegimen As New InfoDesgloseIVA_Vector
    Private ServiciosEnRegimenPropio As New InfoDesgloseIVA_Vector
    Private ServicionsEnRegimenGeneralForzado As New InfoDesgloseIVA_Vector
    '--------------------------------------------------------------

    Public Sub New(Linea As FacturaDTO_Linea)
        ' The rates are copied before the first line is added, so a new item always holds at least
        ' that line.
        PorcentajeIVA = Linea.PorcentajeIVA
        PorcentajeRE = Linea.PorcentajeRE

        AddLinea(Linea)
    End Sub

    Public Sub AddLinea(Linea As FacturaDTO_Linea)

        ' The flags must be set before the vectors are selected below, because SeleccionaVector
        ' returns Nothing for a regime or kind whose flag is still False, and the line's first
        ' addition would be lost.
        If Linea.TieneRegimenGeneralForzado Then
            _TieneDatosRegimenForzado = True
        Else
            _TieneDatosRegimenPropio = True
        End If

        If Linea.EsServicio Then
            _TieneDatosServicio = True
        Else
            _TieneDatosProducto = True
        End If

        ' Any line that is not a service is treated as a product here, so every line lands in
        ' exactly one of the two kinds.
        Dim Filtro_Producto_Servicio As EnumeracionesFiscales.FiltroProductoServicio = EnumeracionesFiscales.FiltroProductoServicio.Producto
        If Linea.EsServicio Then Filtro_Producto_Servicio = EnumeracionesFiscales.FiltroProductoServicio.Servicio

        Dim Filtro_Regimen_IVA As EnumeracionesFiscales.FiltroRegimenIVA = EnumeracionesFiscales.FiltroRegimenIVA.RegimenPropio
        If Linea.TieneRegimenGeneralForzado Then
            Filtro_Regimen_IVA = EnumeracionesFiscales.FiltroRegimenIVA.RegimenGeneralForzado
        End If

        ' The total across all regimes takes every line directly, without going through
        ' SeleccionaVector.
        TotalEnCualquierRegimen.AddLinea(Linea)

        ' Example: a product line under the forced regime goes to TotalEnCualquierRegimen,
        ' TotalEnRegimenGeneralForzado, ProductosEnCualquierRegimen and
        ' ProductosEnRegimenGeneralForzado, so its base is counted once at each level.
        Dim VectorResultado As InfoDesgloseIVA_Vector = SeleccionaVector(EnumeracionesFiscales.FiltroProductoServicio.Total, Filtro_Regimen_IVA)
        If VectorResultado IsNot Nothing Then
            VectorResultado.AddLinea(Linea)
        End If

        VectorResultado = SeleccionaVector(Filtro_Producto_Servicio, EnumeracionesFiscales.FiltroRegimenIVA.TodosRegimenes)
        If VectorResultado IsNot Nothing Then
            VectorResultado.AddLinea(Linea)
        End If

        VectorResultado = SeleccionaVector(Filtro_Producto_Servicio, Filtro_Regimen_IVA)
        If VectorResultado IsNot Nothing Then
            VectorResultado.AddLinea(Linea)
        End If

    End Sub

    Public Function SeleccionaVector(FiltroPS As EnumeracionesFiscales.FiltroProductoServicio,
                                     FiltroRIVA As EnumeracionesFiscales.FiltroRegimenIVA) As InfoDesgloseIVA_Vector

        ' The guards run before the lookup, so asking for a regime or kind no line has used gives
        ' Nothing, not an empty accumulator.
        If FiltroRIVA = EnumeracionesFiscales.FiltroRegimenIVA.RegimenPropio AndAlso Not TieneDatosRegimenPropio Then
            Return Nothing
        End If

        If FiltroRIVA = EnumeracionesFiscales.FiltroRegimenIVA.RegimenGeneralForzado AndAlso Not TieneDatosRegimenForzado Then
            Return Nothing
        End If

        If FiltroPS = EnumeracionesFiscales.FiltroProductoServicio.Producto AndAlso Not TieneDatosProducto Then
            Return Nothing
        End If

        If FiltroPS = EnumeracionesFiscales.FiltroProductoServicio.Servicio AndAlso Not TieneDatosServicio Then
            Return Nothing
        End If

        Select Case FiltroPS
            Case EnumeracionesFiscales.FiltroProductoServicio.Total
                Select Case FiltroRIVA
                    Case EnumeracionesFiscales.FiltroRegimenIVA.TodosRegimenes
                        Return TotalEnCualquierRegimen
                    Case EnumeracionesFiscales.FiltroRegimenIVA.RegimenPropio
                        Return TotalEnRegimenPropio
                    Case EnumeracionesFiscales.FiltroRegimenIVA.RegimenGeneralForzado
                        Return TotalEnRegimenGeneralForzado
                End Select
            Case EnumeracionesFiscales.FiltroProductoServicio.Producto
                Select Case FiltroRIVA
                    Case EnumeracionesFiscales.FiltroRegimenIVA.TodosRegimenes
                        Return ProductosEnCualquierRegimen
                    Case EnumeracionesFiscales.FiltroRegimenIVA.RegimenPropio
                        Return ProductosEnRegimenPropio
                    Case EnumeracionesFiscales.FiltroRegimenIVA.RegimenGeneralForzado
                        Return ProductosEnRegimenGeneralForzado
                End Select
            Case EnumeracionesFiscales.FiltroProductoServicio.Servicio
                Select Case FiltroRIVA
                    Case EnumeracionesFiscales.FiltroRegimenIVA.TodosRegimenes
                        Return ServiciosEnCualquierRegimen
                    Case EnumeracionesFiscales.FiltroRegimenIVA.RegimenPropio
                        Return ServiciosEnRegimenPropio
                    Case EnumeracionesFiscales.FiltroRegimenIVA.RegimenGeneralForzado
                        Return ServicionsEnRegimenGeneralForzado
                End Select
        End Select

        ' Reached only when a filter value matches none of the cases above, and then the grand
        ' total is returned instead of Nothing.
        Return TotalEnCualquierRegimen

    End Function


    Public Function FiltraBaseImponible(FiltroPS As EnumeracionesFiscales.FiltroProductoServicio, FiltroRIVA As EnumeracionesFiscales.FiltroRegimenIVA) As Decimal

        Dim VectorResultado As InfoDesgloseIVA_Vector = SeleccionaVector(FiltroPS, FiltroRIVA)

        If VectorResultado Is Nothing Then
            Return 0
        End If

        Return VectorResultado.BaseImponible

    End Function


    Public Function FiltraCuotaIVA(FiltroPS As EnumeracionesFiscales.FiltroProductoServicio, FiltroRIVA As EnumeracionesFiscales.FiltroRegimenIVA) As Decimal

        Dim VectorResultado As InfoDesgloseIVA_Vector = SeleccionaVector(FiltroPS, FiltroRIVA)

        If VectorResultado Is Nothing Then
            Return 0
        End If

        Return VectorResultado.CuotaIVA

    End Function


    Public Function FiltraCuotaRE(FiltroPS As EnumeracionesFiscales.FiltroProductoServicio, FiltroRIVA As EnumeracionesFiscales.FiltroRegimenIVA) As Decimal

        Dim VectorResultado As InfoDesgloseIVA_Vector = SeleccionaVector(FiltroPS, FiltroRIVA)

        If VectorResultado Is Nothing Then
            Return 0
        End If

        Return VectorResultado.CuotaRE

    End Function


End Class


Public Class InfoDesgloseIVA_NoExenta
    ''' <summary>
    ''' The key is the VAT percentage alone, so lines with the same VAT rate share one item whatever
    ''' their RE rate.
    ''' </summary>
    Public DesgloseIVA As New Dictionary(Of Decimal, InfoDesgloseIVA_NoExentaItem)

    Public Sub AddLinea(Linea As FacturaDTO_Linea)
        ' The first line at a rate is added by the item's constructor and later ones by AddLinea,
        ' so each line is counted exactly once.
        If Not DesgloseIVA.ContainsKey(Linea.PorcentajeIVA) Then
            DesgloseIVA.Add(Linea.PorcentajeIVA, New InfoDesgloseIVA_NoExentaItem(Linea))
        Else
            DesgloseIVA(Linea.PorcentajeIVA).AddLinea(Linea)
        End If
    End Sub

End Class


Public Class InfoDesgloseIVA_Exenta
    Private BaseImponible As Decimal
    Private Productos_BaseImponible As Decimal
    Private Servicios_BaseImponible As Decimal

    Private HayDesgloseProducto As Boolean = False
    Private HayDesgloseServicio As Boolean = False

    Public Sub New()
        BaseImponible = 0
    End Sub

    ''' <summary>
    ''' Every line adds to BaseImponible, but only lines marked as product or service add to the
    ''' split totals. Example: product 100, service 50 and a line that is neither at 20 give a total
    ''' of 170 but a split of 100 and 50.
    ''' </summary>
    Public Sub AddLinea(Linea As FacturaDTO_Linea)
        BaseImponible += Linea.BaseImponible
        If Linea.EsProducto Then
            Productos_BaseImponible += Linea.BaseImponible
            HayDesgloseProducto = True
        ElseIf Linea.EsServicio Then
            Servicios_BaseImponible += Linea.BaseImponible
            HayDesgloseServicio = True
        End If
    End Sub

    Public Function FiltraBaseImponible(Filtro As EnumeracionesFiscales.FiltroProductoServicio) As Decimal
        Select Case Filtro
            Case EnumeracionesFiscales.FiltroProductoServicio.Total : Return BaseImponible
            Case EnumeracionesFiscales.FiltroProductoServicio.Producto : Return Productos_BaseImponible
            Case EnumeracionesFiscales.FiltroProductoServicio.Servicio : Return Servicios_BaseImponible
        End Select
        ' Filter values other than the three handled return 0.
        Return 0
    End Function

    Public Function ExisteDesglose(Filtro As EnumeracionesFiscales.FiltroProductoServicio) As Boolean
        Select Case Filtro
            ' A line that is neither product nor service raises BaseImponible but does not make
            ' the Total case True.
            Case EnumeracionesFiscales.FiltroProductoServicio.Total : Return HayDesgloseProducto Or HayDesgloseServicio
            Case EnumeracionesFiscales.FiltroProductoServicio.Producto : Return HayDesgloseProducto
            Case EnumeracionesFiscales.FiltroProductoServicio.Servicio : Return HayDesgloseServicio
        End Select
        Return False
    End Function

End Class
