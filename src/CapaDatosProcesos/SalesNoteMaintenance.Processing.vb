Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks
Imports CapaUtil

Partial Public Class SalesNoteMaintenance

#Region "Albaranes desde la venta"

    ''' <summary>
    ''' The note is being imported from a file: no warnings are shown while its lines are checked.
    ''' </summary>
    Public Property ImportMode As Boolean

    Private _FacturaGenerada As NativeInvoiceDocument

    ''' <summary>
    ''' The number of the next delivery note of a series (the highest number plus one); Ultimo
    ''' comes back with the highest one. 0 when the series cannot take more notes.
    ''' </summary>
    Public Shared Function GetNextNumber(ByVal Serie As String, ByRef Ultimo As String) As Decimal
        Dim Maximo As Decimal = 0
        Using Ta As New zTableAdapter
            Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT MAX(Num_Albaran) FROM AlbaranesVenta_Cabecera WHERE Serie = @Serie",
                                                               New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", Serie)})
            If Valor IsNot Nothing AndAlso Not IsDBNull(Valor) Then Maximo = CDec(Valor)
        End Using
        Ultimo = Maximo.ToString("0")
        If Maximo >= 999999999D Then Return 0
        Return Maximo + 1
    End Function

    ''' <summary>
    ''' The number of the next note of a series; Errores comes back with the reason when there is
    ''' none.
    ''' </summary>
    Private Function GetCounter(ByVal Serie As String, ByRef Errores As String) As Decimal
        Dim Ultimo As String = ""
        Dim Numero As Decimal = GetNextNumber(Serie, Ultimo)
        If Numero = 0 Then Errores = String.Format("NO ES POSIBLE CREAR MÁS ALBARANES EN LA SERIE {0}.", Serie)
        Return Numero
    End Function

    ''' <summary>
    ''' The delivery note of a sale of the terminal: the lines of the order copied into a new note
    ''' of the series, for the customer of the sale and from the warehouse given. It is numbered
    ''' and saved by GrabarAlbaran.
    ''' </summary>
    Public Shared Function Crear(ByVal Serie As String, ByVal Almacen As Decimal, ByVal Pedido As Order2, ByVal Fecha As Date, ByVal Cliente As SalesDocumentBase) As SalesNoteMaintenance
        Dim Albaran As New SalesNoteMaintenance(True, True)
        Albaran.CopyCommandLines(Serie, Almacen, Pedido, 0, Fecha, Cliente)
        Return Albaran
    End Function

    ''' <summary>
    ''' Works out the amounts of the note: each line's total and the header's bases, VAT and total
    ''' by VAT code (up to five).
    ''' </summary>
    Public Sub Procesar()
        If Not HayDatos() OrElse Lin(1) Is Nothing Then Return
        Totalizar(Lin(1), CabeceraActual, "Total_Albaran")
    End Sub

    ''' <summary>
    ''' The amounts of a sales document (note, order or quote: their lines and headers share these
    ''' columns): each line's total and the header's bases, VAT and total by VAT code (up to five);
    ''' ColumnaTotal is the header's total column.
    ''' </summary>
    Public Shared Sub Totalizar(ByVal Lineas As DataTable, ByVal Cabecera As DataRow, ByVal ColumnaTotal As String)
        Dim Codigos As New List(Of Decimal)
        Dim Bases(4), Ivas(4), Recargos(4), PorcenIva(4), PorcenRec(4) As Decimal
        For Each Linea As DataRow In Lineas.Select()
            Dim Bruto As Decimal = CDec(Linea("Unidades")) * CDec(Linea("Precio"))
            Linea("Total") = zDecimales.FPrecioParaTotal(Bruto * (1 - CDec(Linea("Dto1")) / 100) * (1 - CDec(Linea("Dto2")) / 100))
            If CDec(Linea("Unidades")) = 0 AndAlso CDec(Linea("Precio")) = 0 Then Continue For
            Dim Indice As Integer = Codigos.IndexOf(CDec(Linea("Iva")))
            If Indice < 0 Then
                If Codigos.Count = 5 Then Indice = 4 Else Codigos.Add(CDec(Linea("Iva"))) : Indice = Codigos.Count - 1
            End If
            Bases(Indice) += CDec(Linea("Total"))
            PorcenIva(Indice) = CDec(Linea("Porcen_Iva"))
            PorcenRec(Indice) = CDec(Linea("Porcen_Recargo"))
        Next
        Dim TotalBases, TotalIvas, TotalRec As Decimal
        For n As Integer = 0 To 4
            Ivas(n) = zDecimales.FPrecioParaTotal(Bases(n) * PorcenIva(n) / 100)
            Recargos(n) = zDecimales.FPrecioParaTotal(Bases(n) * PorcenRec(n) / 100)
            Cabecera("Cod_Iva" & (n + 1)) = If(n < Codigos.Count, Codigos(n), 0D)
            Cabecera("Porcen_Iva" & (n + 1)) = PorcenIva(n)
            Cabecera("Porcen_Rec" & (n + 1)) = PorcenRec(n)
            Cabecera("Base" & (n + 1)) = Bases(n)
            Cabecera("Impor_Iva" & (n + 1)) = Ivas(n)
            Cabecera("Impor_Rec" & (n + 1)) = Recargos(n)
            TotalBases += Bases(n)
            TotalIvas += Ivas(n)
            TotalRec += Recargos(n)
        Next
        Cabecera("Total_Bases") = TotalBases
        Cabecera("Total_Ivas") = TotalIvas
        Cabecera("Total_Rec") = TotalRec
        Cabecera(ColumnaTotal) = TotalBases + TotalIvas + TotalRec
    End Sub

    ''' <summary>
    ''' Numbers the note (its header and lines) and saves it. Returns "" or the error.
    ''' </summary>
    Public Function GrabarAlbaran(ByVal Numero As Decimal, ByVal Procesado As Boolean) As String
        If Not HayDatos() Then Return Traducs.Traducs.Traduc(21511)
        If Numero > 0 AndAlso CabeceraActual.Num_Albaran <> Numero Then
            CabeceraActual.Num_Albaran = Numero
            For t As Integer = 1 To 3
                If Lin(t) Is Nothing Then Continue For
                For Each Fila As DataRow In Lin(t).Select()
                    Fila("Num_Albaran") = Numero
                Next
            Next
        End If
        If Not Procesado Then Procesar()
        If Not Grabar(False, True, True, True) Then
            Return If(CadenaExcepcion <> "", CadenaExcepcion, RapportErroresMantenimiento())
        End If
        _CabeceraGrabada = True
        Return ""
    End Function

    ''' <summary>
    ''' Invoices the saved note into a native invoice of the note's invoice series: the invoice is
    ''' built from the note and saved, and the note is marked invoiced. Returns "" or the error;
    ''' Factura comes back with the invoice and Importe with its total.
    ''' </summary>
    Public Function Facturar(ByVal Fecha As Date, ByRef Factura As NativeInvoiceDocument, ByVal Terminal As Decimal, ByRef Importe As Decimal) As String
        If Not HayDatos() Then Return Traducs.Traducs.Traduc(21511)
        Dim Serie As DsSeries.SeriesRow = SeriesChecker.GetSerie(CabeceraActual.Serie)
        Dim SerieFactura As String = CabeceraActual.Serie
        If Serie IsNot Nothing AndAlso Serie.Table.Columns.Contains("Serie_Facturas") AndAlso Not Serie.IsNull("Serie_Facturas") AndAlso Serie("Serie_Facturas").ToString().Trim() <> "" Then
            SerieFactura = Serie("Serie_Facturas").ToString().Trim()
        End If
        Dim Cliente As New CustomerMaintenance(False, False, True, False, False)
        If Not Cliente.Leer(CabeceraActual.Codigo_Cliente) Then Return Traducs.Traducs.Traduc(5907)
        Dim NumeroFactura As Decimal = 1
        Using Ta As New zTableAdapter
            Dim Maximo As Object = Ta.EjecutarEscalarConParametros("SELECT MAX(Num_Factura) FROM FacturasVenta_Cabecera WHERE Serie = @Serie",
                                                                New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Serie", SerieFactura)})
            If Maximo IsNot Nothing AndAlso Not IsDBNull(Maximo) Then NumeroFactura = CDec(Maximo) + 1
        End Using
        Factura = New NativeInvoiceDocument(True, True)
        Dim Albaranes As New DsAlbaranesGestion.AlbaranesVenta_CabeceraDataTable
        Albaranes.ImportRow(CabeceraActual)
        Factura.CargarDesdeAlbaranes(Albaranes, CabeceraActual.Codigo_Cliente, Fecha, CabeceraActual.Fecha_Albaran, SerieFactura, True,
                                     CabeceraActual.Delegacion, CabeceraActual.Forma_Pago, NumeroFactura, Cliente, Nothing)
        If Not Factura.Grabar(False, True, True, True) Then
            Return If(Factura.CadenaExcepcion <> "", Factura.CadenaExcepcion, Factura.RapportErroresMantenimiento())
        End If
        CabeceraActual.Facturado = True
        CabeceraActual.Serie_Factura = Factura.RegistroFactura.Serie
        CabeceraActual.Numero_Factura = Factura.RegistroFactura.Num_Factura
        CabeceraActual.Fecha_Factura = Fecha
        If Not Grabar(False, True, True, True) Then Return RapportErroresMantenimiento()
        Importe = Factura.RegistroFactura.Total_Factura
        _FacturaGenerada = Factura
        Return ""
    End Function

    ''' <summary>
    ''' The number of the invoice the note went into (0 when it is not invoiced).
    ''' </summary>
    Public Function ObtenerNumeroFactura() As Integer
        If Not HayDatos() OrElse CabeceraActual.IsNull("Numero_Factura") Then Return 0
        Return CInt(CabeceraActual.Numero_Factura)
    End Function

    ''' <summary>
    ''' Posts the lines of the note held into stock as a sale dated on the note: only those whose
    ''' article is in Articulos, or all of them when it is Nothing. Returns "" or the error text.
    ''' </summary>
    Public Function ActualizarStock(ByVal Articulos As HashSet(Of Decimal)) As String
        Dim Movimientos As New DsStock.DTStockDataTable
        For Each Linea As DsAlbaranesGestion.AlbaranesVenta_LineasRow In Lin(1).Select()
            If Articulos IsNot Nothing AndAlso Not Articulos.Contains(Linea.Articulo) Then Continue For
            If Linea.Unidades = 0 Then Continue For
            Dim Almacen As Decimal = If(Linea.IsNull("Almacen") OrElse Linea.Almacen = 0, CabeceraActual.Almacen, Linea.Almacen)
            Movimientos.AddDTStockRow(CabeceraActual.Fecha_Albaran, Linea.Articulo, Almacen, 0, 0, 0, Linea.Unidades, Linea.Precio, Linea.Dto1, Linea.Total)
        Next
        Return StockSummaryBuilder.PostStockMovements(Movimientos, MovementKind.Venta, CabeceraActual.Fecha_Albaran)
    End Function

    ''' <summary>
    ''' The note's data for its print design.
    ''' </summary>
    Public Function GetPrintData() As ClsPruebaDeDisenyos.PruebaDisenyo.DatosImpresion Implements IPrintableDesign.GetPrintData
        Dim Ds As New DsAlbaranesGestion With {.EnforceConstraints = False}
        If HayDatos() Then
            Ds.AlbaranesVenta_Cabecera.ImportRow(CabeceraActual)
            If Lin(1) IsNot Nothing Then
                For Each Linea As DataRow In Lin(1).Select()
                    Ds.AlbaranesVenta_Lineas.ImportRow(Linea)
                Next
            End If
        End If
        Return New ClsPruebaDeDisenyos.PruebaDisenyo.DatosImpresion(Ds, Ds.AlbaranesVenta_Cabecera)
    End Function

#End Region

#Region "Validación"

    ''' <summary>
    ''' Text of the lot check of traceable lines (the lot is required).
    ''' </summary>
    Private Const Semaforo_3Q As String = "[3Q] "

    ''' <summary>
    ''' The header's fields before it is saved the first time: the customer must exist (its data is
    ''' copied), the series and warehouse too.
    ''' </summary>
    Private Sub ValidarCampoCabeceraGeneral(ByRef Columna As DataColumn, ByRef Row As DataRow, ByRef Valor As Object, ByRef gerror As String)
        Select Case Columna.ColumnName
            Case "Codigo_Cliente"
                If ComprobacionDeClienteValido(CabeceraActual.Codigo_Cliente) Then
                    Cliente(True, True, True, True)
                Else
                    gerror = Traducs.Traducs.Traduc(5907)
                End If
            Case "Serie"
                If Not SeriesChecker.SeriesExists(CabeceraActual.Serie) Then gerror = String.Format(Traducs.Traducs.Traduc(21869) & " ({0})", CabeceraActual.Serie)
        End Select
    End Sub

    ''' <summary>
    ''' True when the customer exists and its sales are not blocked.
    ''' </summary>
    Private Function ComprobacionDeClienteValido(ByVal Codigo As Decimal) As Boolean
        Dim Fila As DsClientes.ClientesRow = CustomerMaintenance.ObtenerCliente(Codigo)
        If Fila Is Nothing Then Return False
        Return Fila.IsNull("Bloquear_Ventas") OrElse Not Fila.Bloquear_Ventas
    End Function

    ''' <summary>
    ''' Reads the customer of the header (with its branches) and copies into the header its name and
    ''' address, and, as asked, its payment method, sales representative and price list.
    ''' </summary>
    Private Sub Cliente(ByVal Datos As Boolean, ByVal FormaPago As Boolean, ByVal Representante As Boolean, ByVal Tarifa As Boolean)
        ClienteActual = New CustomerMaintenance(False, False, True, False, False)
        If Not ClienteActual.Leer(CabeceraActual.Codigo_Cliente) Then Return
        Dim Fila As DsClientes.ClientesRow = ClienteActual.CustomerRow
        If Datos Then
            CabeceraActual.Nombre_Cliente = Fila("Nombre_Fiscal").ToString()
            CabeceraActual.Direccion1_Cliente = Fila("Direccion").ToString()
            CabeceraActual.Direccion2_Cliente = Fila("Direccion2").ToString()
            CabeceraActual.CP_Cliente = Fila("Codigo_Postal").ToString()
            CabeceraActual.Poblacion_Cliente = Fila("Poblacion").ToString()
            CabeceraActual.Provincia_Cliente = Fila("Provincia").ToString()
        End If
        If FormaPago AndAlso Not Fila.IsNull("Forma_Pago") AndAlso (CabeceraActual.IsNull("Forma_Pago") OrElse CabeceraActual.Forma_Pago = 0) Then CabeceraActual.Forma_Pago = Fila.Forma_Pago
        If Representante AndAlso Not Fila.IsNull("Representante") AndAlso (CabeceraActual.IsNull("Representante") OrElse CabeceraActual.Representante = 0) Then CabeceraActual.Representante = Fila.Representante
        If Tarifa AndAlso Not Fila.IsNull("Tarifa_Cliente") AndAlso (CabeceraActual.IsNull("Tarifa_Venta") OrElse CabeceraActual.Tarifa_Venta = 0) Then CabeceraActual.Tarifa_Venta = Fila.Tarifa_Cliente
    End Sub

    ''' <summary>
    ''' The licence customer's billing data: the series of its delivery notes, its payment method,
    ''' its sales representative (and the one of its licences, the same). Returns "" or the error.
    ''' </summary>
    Private Function GetLicenciasCliente(ByVal Programado As Boolean, ByVal EsSubscripcion As Boolean, ByVal Carrito As Boolean, ByVal ClienteFacturacion As Decimal,
                                         ByVal Mayorista As Decimal, ByRef SerieAlbaran As String, ByRef FormaPago As Decimal, ByRef Representante As Decimal,
                                         ByRef RepresentanteLicencias As Decimal) As String
        Dim Fila As DsClientes.ClientesRow = CustomerMaintenance.ObtenerCliente(ClienteFacturacion)
        If Fila Is Nothing Then Return Traducs.Traducs.Traduc(5907)
        FormaPago = If(Fila.IsNull("Forma_Pago"), 0D, Fila.Forma_Pago)
        Representante = If(Fila.IsNull("Representante"), 0D, Fila.Representante)
        RepresentanteLicencias = Representante
        If Not Fila.IsNull("Serie_Venta_Tpv") AndAlso Fila.Serie_Venta_Tpv.Trim() <> "" Then SerieAlbaran = Fila.Serie_Venta_Tpv.Trim()
        Return ""
    End Function

    ''' <summary>
    ''' True for the licence articles (6800000 to 6999999).
    ''' </summary>
    Private Shared Function EsArticuloConLicencia(ByVal Articulo As Decimal) As Boolean
        Return Articulo >= 6800000 AndAlso Articulo <= 6999999
    End Function

    ''' <summary>
    ''' Reprices the lines of the note with the header's price list. Returns "" or the error.
    ''' </summary>
    Private Function ActualizarPreciosEnBaseTarifa(ByVal SoloSinPrecio As Boolean, ByVal MantenerDto As Boolean, ByVal Avisar As Boolean, ByVal Recalcular As Boolean) As String
        Dim Mensaje As String = ""
        For Each Linea As DsAlbaranesGestion.AlbaranesVenta_LineasRow In Lin(1).Select()
            If SoloSinPrecio AndAlso Linea.Precio <> 0 Then Continue For
            Dim Precio, Dto1, Dto2 As Decimal
            GetPrecioFromCodigo(Linea.Articulo, Mensaje, Precio, Dto1, Dto2, "")
            If Mensaje <> "" Then Return Mensaje
            Linea.Precio = Precio
            If Not MantenerDto Then
                Linea.Dto1 = Dto1
                Linea.Dto2 = Dto2
            End If
        Next
        If Recalcular Then Procesar()
        Return ""
    End Function

    ''' <summary>
    ''' The price and discounts of an article on the note: the header's price list when the article
    ''' is in it, else the article's first sale price.
    ''' </summary>
    Private Sub GetPrecioFromCodigo(ByVal Articulo As Decimal, ByRef gerror As String, ByRef Precio As Decimal, ByRef Dto1 As Decimal, ByRef Dto2 As Decimal, ByVal Filtro As String)
        Precio = 0
        Dto1 = 0
        Dto2 = 0
        Dim Tarifa As DsArticulos.Articulos_TarifasFacturRow = Nothing
        If CabeceraActual.Tarifa_Venta > 0 Then Tarifa = ArticuloMantenimiento.ObtenerTarifaFacturacion(Articulo, CabeceraActual.Tarifa_Venta)
        If Tarifa IsNot Nothing Then
            If Tarifa.Table.Columns.Contains("Precio") AndAlso Not Tarifa.IsNull("Precio") Then Precio = CDec(Tarifa("Precio"))
            If Tarifa.Table.Columns.Contains("Dto1") AndAlso Not Tarifa.IsNull("Dto1") Then Dto1 = CDec(Tarifa("Dto1"))
            If Tarifa.Table.Columns.Contains("Dto2") AndAlso Not Tarifa.IsNull("Dto2") Then Dto2 = CDec(Tarifa("Dto2"))
            Return
        End If
        Using Ta As New zTableAdapter
            Dim Valor As Object = Ta.EjecutarEscalarConParametros("SELECT PVP1 FROM Articulos WHERE Codigo = @Articulo",
                                                               New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", Articulo)})
            If Valor Is Nothing OrElse IsDBNull(Valor) Then
                gerror = Traducs.Traducs.Traduc(3443)
            Else
                Precio = CDec(Valor)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The VAT and surcharge percentages of a VAT code. Returns "" or the error.
    ''' </summary>
    Private Function ActualizarIVARecargoEnFilaVentas(ByVal CodigoIva As Decimal, ByRef PorcenIva As Decimal, ByRef PorcenRecargo As Decimal) As String
        TaxCalculator.ObtenerPorcentajes(CodigoIva, PorcenIva, PorcenRecargo)
        If ClienteActual Is Nothing OrElse ClienteActual.CustomerRow Is Nothing OrElse ClienteActual.CustomerRow.IsNull("Recargo_Equiv") OrElse Not CBool(ClienteActual.CustomerRow("Recargo_Equiv")) Then PorcenRecargo = 0
        Return ""
    End Function

    ''' <summary>
    ''' The total of the current line from its units, price and discounts.
    ''' </summary>
    Private Sub RecalcularImportesLinea()
        If LineaActual Is Nothing Then Return
        LineaActual.Total = zDecimales.FPrecioParaTotal(LineaActual.Unidades * LineaActual.Precio * (1 - LineaActual.Dto1 / 100) * (1 - LineaActual.Dto2 / 100))
    End Sub

    ''' <summary>
    ''' The units of a lot in a warehouse, leaving out what this note's other lines already take.
    ''' </summary>
    Private Function UnidadesActualesEnLote(ByVal Articulo As Decimal, ByVal Almacen As Decimal, ByVal Lote As String, ByVal LineaExcluida As Decimal) As Decimal
        Dim Unidades As Decimal = TraceabilityChecker.UnidadesEnLote(Articulo, Almacen, Lote)
        For Each Linea As DsAlbaranesGestion.AlbaranesVenta_LineasRow In Lin(1).Select()
            If Linea.Linea <> LineaExcluida AndAlso Linea.Articulo = Articulo AndAlso Linea.Num_Lote = Lote AndAlso Linea.Almacen = Almacen Then Unidades -= Linea.Unidades
        Next
        Return Unidades
    End Function

    ''' <summary>
    ''' Warns, once per note, when the line leaves the article's stock below zero.
    ''' </summary>
    Private Sub MensajeControlStockNegativo(ByRef Columna As DataColumn, ByRef row As DataRow, ByRef Valor As Object)
        If ImportMode OrElse LineaActual Is Nothing Then Return
        Using Ta As New zTableAdapter
            Dim Stock As Object = Ta.EjecutarEscalarConParametros("SELECT SUM(Stock_Actual) FROM Articulos_Stock WHERE Codigo = @Articulo AND Codigo_Almacen = @Almacen",
                                                               New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Articulo", LineaActual.Articulo), New SqlClient.SqlParameter("@Almacen", LineaActual.Almacen)})
            If Stock IsNot Nothing AndAlso Not IsDBNull(Stock) AndAlso CDec(Stock) - LineaActual.Unidades < 0 Then
                _StockYaAvisado = True
                zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(14865), Windows.Forms.MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' A line of an article with serial numbers must carry as many numbers as units.
    ''' </summary>
    Private Sub MensajeControlNumerosDeSerie(ByVal Indice As Integer, ByRef Columna As DataColumn, ByRef row As DataRow, ByRef Valor As Object, ByRef gerror As String)
        If Indice <> 1 OrElse LineaActual Is Nothing OrElse Not LineaActual.Articulo_NSerie OrElse Columna.ColumnName <> "Unidades" Then Return
        If LineaActual.Unidades <> Fix(LineaActual.Unidades) Then gerror = Traducs.Traducs.Traduc(9140)
    End Sub

    ''' <summary>
    ''' A line of a size and colour article must be sold in whole units.
    ''' </summary>
    Private Sub MensajeControlTyC(ByVal Indice As Integer, ByRef Columna As DataColumn, ByRef row As DataRow, ByRef Valor As Object, ByRef gerror As String)
        If Indice <> 1 OrElse LineaActual Is Nothing OrElse Not LineaActual.Articulo_TyC OrElse Columna.ColumnName <> "Unidades" Then Return
        If LineaActual.Unidades <> Fix(LineaActual.Unidades) Then gerror = Traducs.Traducs.Traduc(9132)
    End Sub

#End Region

End Class
