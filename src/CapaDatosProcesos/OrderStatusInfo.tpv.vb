Public Class OrderStatusInfo


    ''' <summary>
    ''' The offer mode the sale screen is in (0: none): a special price list, diets, a voucher
    ''' order being asked for, or an offer indicated with its units and departments (Oferta).
    ''' </summary>
    Public Enum OrderStage As Short
        Ninguno = 0
        TarifaEspecial = 1
        Dietas = 2
        Pedir_Pedido_Vale = 4
        Indicado = 6
    End Enum

    ''' <summary>
    ''' The offer indicated: its price type, the units offered and sold, the departments it covers,
    ''' the line it gives its lines and the text put before their descriptions.
    ''' </summary>
    Public Class OfferInfo
        Public TipoPrecio As Decimal
        Public UnidadesOferta As Decimal
        Public UnidadesVendidas As Decimal
        Public DepartamentosPosibles As New List(Of Decimal)
        Public LineaOferta As Decimal
        Public DescripcionOferta As String = ""
        Public DepartamentoCod As Decimal
        Public DepartamentoDesc As String = ""
    End Class

    ''' <summary>
    ''' The mode, the offer and the main department the offer's lines take.
    ''' </summary>
    Public ModoOferta As OrderStage = OrderStage.Ninguno
    Public Oferta As New OfferInfo
    Public CodigoDeptoPrincipal As Decimal

    ''' <summary>
    ''' The units of the offer still to be sold.
    ''' </summary>
    Public ReadOnly Property ItemCount() As Integer
        Get
            Return CInt(Oferta.UnidadesOferta - Oferta.UnidadesVendidas)
        End Get
    End Property


End Class
