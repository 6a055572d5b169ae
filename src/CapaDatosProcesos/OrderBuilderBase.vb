' Turns an invoiced ticket into an ExternalOrderCompleta for an external order service. BuildOrder
' fills the header from the builder's own identifiers and the ticket's Cabecera, then makes one
' ordered item per row of Lin(1), taking each identifier from a VAT-code map or from a fixed
' value. Line discounts are recorded while the rows are read. A header discount is then shared out
' over the items already built and adjusts their net prices, with the last item absorbing whatever
' the per-item shares leave over. The delegates at the end define the signatures of the three
' events.
Imports CapaDatos
Imports CapaDatosProcesos.ObraVel.Models
Imports CapaUtil

''' <summary>
''' Base for building external orders from invoiced tickets. BuildOrder reads the ticket lines from
''' Lin(1) and the header totals from Cabecera.
''' </summary>
Public MustInherit Class OrderBuilderBase

    ''' <summary>
    ''' Identifier given to every ordered item when bLimitadoAIxverendas is set, in place of the
    ''' VAT-code lookup.
    ''' </summary>
    Private Const tesc_gestion002 As String = "46282400012"

    Private ReadOnly _parametro1 As String
    Private ReadOnly _parametro2 As String
    Private ReadOnly _parametro3 As String
    Private ReadOnly _parametro4 As String
    Private ReadOnly _parametro5 As String
    Private ReadOnly _externalId As String

    ''' <summary>
    ''' Maps a line's Codigo_IVA to the identifier of its ordered item; a code not in the map leaves
    ''' the identifier as an empty string.
    ''' </summary>
    Private ReadOnly Dictionary_ecin_IVA As Dictionary(Of Decimal, String)

    Private ReadOnly bLimitadoAIxverendas As Boolean

    Protected Shared _defaultIdentifier As String
    Protected _isActive As Boolean
    Protected _currentOrder As ExternalOrderCompleta
    Protected _orderSource As String
    Protected _logger As ILog

    Friend _isRunning As Boolean
    Friend _lastMessage As String

    Public Event Notified As NotifiedHandler
    Public Event MessageReceived As MessageHandler
    Public Event ResultReceived As ResultHandler

    ''' <summary>
    ''' Preparación de una orden
    ''' </summary>
    Protected Function BuildOrder(ByVal ordenFacturada As Order2, ByVal orderid As String, ByVal cdu As Decimal) As ExternalOrderCompleta
        Dim rsOrdenIxverenda As New ExternalOrderCompleta
        rsOrdenIxverenda.external_id = _externalId
        rsOrdenIxverenda.order_number = orderid
        ' The order date is the moment of building, not the ticket's time, written as a UTC
        ' round-trip string with invariant culture.
        rsOrdenIxverenda.order_date = DateTime.Now.ToUniversalTime.ToString("o", Globalization.CultureInfo.InvariantCulture)
        rsOrdenIxverenda.seller = New Seller With {.identifier = cdu.ToString}
        rsOrdenIxverenda.ordered_items = New List(Of Ordered_Items)
        ' The amount due is the total including tip minus the IGIC amount, narrowed from Decimal
        ' to Single.
        rsOrdenIxverenda.invoice = New Invoice With {.total_payment_due = New Total_Payment_Due With {.price = Convert.ToSingle(ordenFacturada.Cabecera.Total_Con_Propina - ordenFacturada.informacion_igic_importe)}}
        rsOrdenIxverenda.total_quantity = ordenFacturada.Cabecera.Total_Bultos

        ' Select() with no filter returns every row of the lines table, so every ticket line
        ' becomes one ordered item.
        For Each linea As DsComandas.Comandas_LineasRow In ordenFacturada.Lin(1).Select()
            Dim TESC As String = ""
            If bLimitadoAIxverendas Then
                TESC = tesc_gestion002
            Else
                If Dictionary_ecin_IVA.ContainsKey(linea.Codigo_IVA) Then
                    TESC = Dictionary_ecin_IVA(linea.Codigo_IVA)
                End If
            End If
            ' Unit text is "2" for weighed items and "1" otherwise. Total_Sin_Dto_Linea / Unidades
            ' runs only when Suplemento is not zero.
            Dim nol As New Ordered_Items With {.identifier = TESC, .description = linea.Descripcion_Ticket, .order_item_number = linea.Linea.ToString, .order_quantity = New Quantity_Value With {.unit_text = IIf(linea.Articulo_De_Peso, "2", "1").ToString, .value = linea.Unidades}, .price_specification = New Price_Specification With {.price = linea.Total_Sin_Dto_Linea}, .ordered_item = New Item_Offer With {.external_id = linea.PLU.ToString, .price_specification = New Unit_Price With {.price = If(linea.Suplemento = 0, linea.Precio, linea.Total_Sin_Dto_Linea / linea.Unidades)}}}
            ' The department, taken from the first three characters of the identifier, is set only
            ' when this line or the whole ticket carries a discount.
            If linea.Dto1_Importe <> 0 OrElse ordenFacturada.Cabecera.Dto_Total <> 0 Then
                nol.ordered_item.department = zRutinas.Left(nol.identifier, 3, False)
            End If
            ' With a line discount, gross is the undiscounted line total and net is Total_Linea;
            ' the header pass below then takes its share off that net.
            If linea.Dto1_Importe <> 0 Then
                nol.price_specification.gross_price = linea.Total_Sin_Dto_Linea
                nol.price_specification.net_price = linea.Total_Linea
                ' The discounts list is created lazily, so it stays Nothing on a ticket with no
                ' line or header discount.
                If rsOrdenIxverenda.discounts Is Nothing Then rsOrdenIxverenda.discounts = New List(Of Discount)
                ' The description takes its percentage form or its amount form according to
                ' Dto1_De_Pct and passes through zRutinas.Left with length 20; the only
                ' participating item is this line.
                rsOrdenIxverenda.discounts.Add(New Discount With {.amount = linea.Dto1_Importe, .percentage = linea.Dto1_Pct, .description = zRutinas.Left(IIf(linea.Dto1_De_Pct, String.Format("Dto {0}% en {1}", zDecimales.bDecPorcentaje(linea.Dto1_Pct), linea.Descripcion_Ticket), String.Format("Dto {0} en {1}", zDecimales.bDecPrecioParaTotal(linea.Dto1_Importe), linea.Descripcion_Ticket)), 20, False), .participating_ordered_items = New List(Of Participating_ordered_item) From {New Participating_ordered_item() With {.order_item_number = nol.order_item_number, .quantity = linea.Unidades, .gifted_units = 0, .gifted_amount = linea.Dto1_Importe, .net_discounted_amount = linea.Dto1_Importe}}})
            End If
            rsOrdenIxverenda.ordered_items.Add(nol)
        Next linea

        If ordenFacturada.Cabecera.Dto_Total <> 0 Then
            'cuánto han consumido los dtos individuales que ha sufrido cada articulo
            Dim a_acumulado_en_total_offers As Decimal
            If rsOrdenIxverenda.discounts Is Nothing Then rsOrdenIxverenda.discounts = New List(Of Discount)   'sólo si no ha sufrido dtos de linea, de lo contrario sí está inicializada
            Dim rsOrdenIxverendaDiscounts As New Discount With {.amount = ordenFacturada.Cabecera.Dto_Total, .percentage = ordenFacturada.Cabecera.Dto_Pct, .description = zRutinas.Left(IIf(ordenFacturada.Cabecera.Dto_De_Pct, String.Format("Dto general {0}%", zDecimales.bDecPorcentaje(ordenFacturada.Cabecera.Dto_Pct)), String.Format("Dto general {0}", zDecimales.bDecPrecioParaTotal(ordenFacturada.Cabecera.Dto_Total))), 20, False), .participating_ordered_items = New List(Of Participating_ordered_item)}
            ' Stops one short of the last item, which is handled afterwards with the remainder;
            ' with a single item this loop does not run and the whole header discount goes to that
            ' item.
            For i As Integer = 0 To rsOrdenIxverenda.ordered_items.Count - 2
                Dim it As Ordered_Items = rsOrdenIxverenda.ordered_items(i)
                Dim dr As DsComandas.Comandas_LineasRow = Nothing
                ' The loop body is empty, so dr ends as the last row whose Linea matches the item
                ' number, or stays Nothing when none matches.
                For Each dr In ordenFacturada.Lin(1).Select(String.Format("Linea = {0}", it.order_item_number))
                Next dr
                If dr IsNot Nothing Then
                    ' Share in proportion to the line's total: with Total_Lineas 40, Dto_Total 4
                    ' and lines of 10, 10 and 20, the first two lines get 1 each and the last gets
                    ' the remaining 2.
                    Dim dto_item As Decimal = zDecimales.FPrecioParaTotal((dr.Total_Linea * ordenFacturada.Cabecera.Dto_Total) / ordenFacturada.Cabecera.Total_Lineas)
                    rsOrdenIxverendaDiscounts.participating_ordered_items.Add(New Participating_ordered_item() With {.order_item_number = it.order_item_number, .quantity = it.order_quantity.value, .gifted_units = 0, .gifted_amount = dto_item, .net_discounted_amount = dto_item})
                    a_acumulado_en_total_offers = a_acumulado_en_total_offers + dto_item
                    ' Gross price is set here only if no line discount set it already.
                    If it.price_specification.gross_price Is Nothing Then
                        it.price_specification.gross_price = dr.Total_Sin_Dto_Linea
                    End If
                    ' Net is taken from the undiscounted total when there was no line discount,
                    ' otherwise from the net the line discount left.
                    If it.price_specification.net_price Is Nothing Then
                        it.price_specification.net_price = zDecimales.FPrecioParaTotal(dr.Total_Sin_Dto_Linea - dto_item)
                    Else
                        it.price_specification.net_price = zDecimales.FPrecioParaTotal(it.price_specification.net_price - dto_item)
                    End If
                End If
            Next i
            'resto que me pueda quedar si redondeando me quede alguna diferencia
            Dim diferencia As Decimal = (ordenFacturada.Cabecera.Dto_Total - a_acumulado_en_total_offers)
            ' When the earlier shares add up exactly to Dto_Total, the last item gets no entry in
            ' this discount and its prices stay unchanged.
            If diferencia <> 0 Then
                Dim it As Ordered_Items = rsOrdenIxverenda.ordered_items(rsOrdenIxverenda.ordered_items.Count - 1)
                Dim dr As DsComandas.Comandas_LineasRow = Nothing
                For Each dr In ordenFacturada.Lin(1).Select(String.Format("Linea = {0}", it.order_item_number))
                Next dr
                If dr IsNot Nothing Then
                    rsOrdenIxverendaDiscounts.participating_ordered_items.Add(New Participating_ordered_item() With {.order_item_number = it.order_item_number, .quantity = it.order_quantity.value, .gifted_units = 0, .gifted_amount = diferencia, .net_discounted_amount = diferencia})
                    If it.price_specification.gross_price Is Nothing Then
                        it.price_specification.gross_price = dr.Total_Sin_Dto_Linea
                    End If
                    If it.price_specification.net_price Is Nothing Then
                        it.price_specification.net_price = zDecimales.FPrecioParaTotal(dr.Total_Sin_Dto_Linea - diferencia)
                    Else
                        it.price_specification.net_price = zDecimales.FPrecioParaTotal(it.price_specification.net_price - diferencia)
                    End If
                End If
            End If

            ' The header discount is added after all line discounts, so it is always the last
            ' entry in the list.
            rsOrdenIxverenda.discounts.Add(rsOrdenIxverendaDiscounts)
        End If

        Return rsOrdenIxverenda

    End Function

    ''' <summary>
    ''' ResultHandler carries a success flag together with a message and a detail text.
    ''' </summary>
    Public Delegate Sub NotifiedHandler()
    Public Delegate Sub MessageHandler(ByVal texto As String)
    Public Delegate Sub ResultHandler(ByVal correcto As Boolean, ByVal mensaje As String, ByVal detalle As String)

End Class
