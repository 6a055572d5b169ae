' Defines a selectable group of sale items with a description and minimum and maximum selectable
' units, and passes price assignment, web display normalisation and price deletion down to each
' item it holds. The lookups search the items in list order and return the first hit, or Nothing
' when none matches. A small result type for starting a download carries a history id and an error
' message. The shared namespace is imported only when NETFX_CORE is defined.
#If NETFX_CORE Then
Imports RenverelVentaWebCore_Shared_NS
#End If
#If NETFX_CORE = 0 Then
#End If

<Serializable()> Public Class VentaAgrupacion
    Public Property Descripcion As String
    Public Property Items As List(Of VentaItem)
    Public Property UdsSelMin As Integer
    Public Property UdsSelMax As Integer


    ''' <summary>
    ''' Items is created before anything else, so it exists even when no items are passed. Called
    ''' with no trailing arguments, ItemsIn is an empty array, while an explicit Nothing is skipped
    ''' by the guard.
    ''' </summary>
    Sub New(ByVal Descripcion As String, ByVal MinUdsSel As Integer, ByVal MaxUdsSel As Integer, ByVal ParamArray ItemsIn() As VentaItem)
        Items = New List(Of VentaItem)
        Me.Descripcion = Descripcion
        Me.UdsSelMin = MinUdsSel
        Me.UdsSelMax = MaxUdsSel
        If ItemsIn IsNot Nothing Then
            For Each It As VentaItem In ItemsIn
                Items.Add(It)
            Next
        End If
    End Sub

    Public Function Clona() As VentaAgrupacion
        ' The copy starts empty because no items are passed here, and each item is then cloned
        ' into it with the source group (Me) passed as the argument.
        Dim Res As New VentaAgrupacion(Descripcion, UdsSelMin, UdsSelMax)

        Dim It As VentaItem
        If Items IsNot Nothing Then
            For Each It In Items
                Res.Items.Add(It.Clona(Me))
            Next
        End If

        Return Res
    End Function

    ''' <summary>
    ''' Asigna el precio a cada VentaItem de esta rama.
    ''' </summary>
    Public Sub AsignaPrecio(ByVal CodigoArticulo As Decimal, ByVal PrecioSinIva As Decimal, ByVal Dto As Decimal, ByVal PrecioSinIvaConDto As Decimal)
        Dim Item As VentaItem

        If Items IsNot Nothing Then
            ' All four values go unchanged to every item, and this loop does no filtering by
            ' article code.
            For Each Item In Items
                Item.AsignaPrecio(CodigoArticulo, PrecioSinIva, Dto, PrecioSinIvaConDto)
            Next
        End If
    End Sub



    Public Sub NormalizarVisualizacionWeb()
        If Items IsNot Nothing Then
            For Each Item As VentaItem In Items
                Item.NormalizarVisualizacionWeb()
            Next
        End If
    End Sub

    Public Sub BorrarPrecioMto(ByVal CodigoGestion As Decimal)
        If Items IsNot Nothing Then
            For Each Item As VentaItem In Items
                Item.BorrarPrecioMto(CodigoGestion)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Devuelve el primer VentaItem localizado para CodigoGestion, o Nothing si no hay ninguno.
    ''' </summary>
    Public Function LocalizaItemVenta(ByVal CodigoGestion As Decimal, Optional ByVal Subramas As Boolean = True) As VentaItem

        If Items IsNot Nothing Then
            For Each Item As VentaItem In Items
                ' Each item searches with this group and the Subramas flag as arguments. The first
                ' non-Nothing result ends the loop, so when codes repeat, the order of Items
                ' decides which item is returned.
                Dim ItemVolver As VentaItem = Item.LocalizaItemVenta(CodigoGestion, Me, Subramas)
                If ItemVolver IsNot Nothing Then
                    Return ItemVolver
                End If
            Next
        End If

        Return Nothing
    End Function


    ''' <summary>
    ''' Only direct items are checked, with no search of deeper levels, and only those whose
    ''' TipoItem is Modulos. For example, an item with IdVenta equal to Modulo but of another type
    ''' is passed over.
    ''' </summary>
    Public Function LocalizaItemVentaSegunModulo(ByVal Modulo As String) As VentaItem
        If Items IsNot Nothing Then
            For Each Item As VentaItem In Items
                If Item.TipoItem = EnumeracionesVentaWeb.TipoVentaWeb.Modulos Then
                    If Item.IdVenta = Modulo Then
                        Return Item
                    End If
                End If
            Next
        End If

        Return Nothing
    End Function

End Class


<Serializable()> Public Class RespuestaInicializarDescarga

    ''' <summary>
    ''' A new response therefore reads as no history id (0) and no error text until the properties
    ''' are set.
    ''' </summary>
    Public Property id_historico() As Long = 0
    Public Property mensaje_error() As String = String.Empty

End Class
