Imports CapaDatos
Imports CapaUtil
Imports CapaDatosProcesos.Tpv.Cobros
Imports Newtonsoft.Json

Partial Public Class PrepaidCardSaleProcessor
    Inherits CapaDatosProcesos.Order2
    Implements IModificadorLinea

    ''' <summary>
    ''' Returns an empty string on success, otherwise a message starting with "ERROR n". Early
    ''' returns skip Terminar and the screen refresh.
    ''' </summary>
    Public Function IssuePrepaidCardDocument(ByVal amount As Decimal, ByVal cardReference As String, ByVal context As SaleContext, ByVal mode As PaymentRoute.OperationMode, ByVal cardRow As DsTarjetasPrepago.TarjetasPrepagoRow) As String
        Dim request As New CapaDatosProcesos.DocumentHeader
        request.PrintFormat = ModTiposTpv.TiposImpresionDocumentos.Cerrar
        request.DocumentType = ModTiposTpv.TiposDocumento.FacturaMesa

        Dim validationError As String = CapaDatosProcesos.AppSettings.ValidarDocumento(request, Me, PosState.TerminalConfig.Terminal, PosState.Database, PosState.Branch, Nothing, False, Nothing, PosState.CurrentUser.CodEmpleado)
        If validationError.Length > 0 Then Return "ERROR 7: " & validationError

        Dim documentCode As String = ""
        Dim documentNumber As Decimal = 0
        Dim series As String = PosState.DocumentSeries
        Dim seriesStart As Decimal = 0
        Dim seriesDate As Date = Date.Today
        CapaDatosProcesos.DocumentoVenta.ObtenerUltimoNumero(series, seriesStart, seriesDate)
        ' The number is reserved before the document exists, so every failure from here on must
        ' release it or leave a gap in the series.
        If DocumentNumberService.GetNextNumber(series, documentNumber, documentCode, seriesStart, True) = False Then
            Return "ERROR 1: ERROR AL OBTENER NÚMERO DE DOCUMENTO." & vbCrLf & " CONSULTE AL PERSONAL"
        End If

        Dim paymentInfo As String = ""
        ' The top-up is saved before the document is created. Its movement id is serialized into
        ' paymentInfo so the payment, LinkDocument and GetBalance can all find it.
        If mode = PaymentRoute.OperationMode.PrepaidCardRecharge AndAlso cardRow IsNot Nothing Then
            Dim maintenance As New PrepaidCardMaintenance(True)
            maintenance.Leer(New Object() {CInt(cardRow.Tipo), cardRow.Numero})
            Dim movement As Integer = maintenance.AddBalance(Cabecera.Total_Con_Propina, PosState.Database, PosState.Shift)
            maintenance.Grabar(False, True, True, True)
            Dim info As New MetaInfoCobro With {.TarjetaPrepago = New MetaInfoCobro_Prepago With {.Numero = CInt(cardRow.Numero), .Linea = movement}}
            paymentInfo = JsonConvert.SerializeObject(info)
        End If

        Dim result As String = ""
        MyBase.AddPayment(amount, Cabecera.Total_Con_Propina, cardReference, EstadosCobros.Realizado, PosState.CurrentUser.CodEmpleado, Cabecera.Total_Con_Propina, 0D, paymentInfo, PaymentKind.Standard)

        Dim document As New CapaDatosProcesos.DocumentoVenta(True, True, True, True, True, True, True, True)
        Dim msg As String = document.CreateDocument(request, Me, PosState.TerminalConfig.Terminal, series, documentNumber, PosState.Database, PosState.Branch, Nothing, False, Nothing, PosState.CurrentUser.CodEmpleado, 0D, 0D, 0D)
        If msg.Length > 0 Then
            Dim releaseError As String = ""
            ' If the release also fails, the message tells staff which number is now missing from
            ' the series.
            If Not DocumentNumberService.ReleaseNumber(series, documentNumber, releaseError) Then
                msg = msg & vbCrLf & String.Format("NO SE HA PODIDO CREAR EL DOCUMENTO {0} Y HA QUEDADO UN HUECO EN LA NUMERACIÓN.", documentNumber) & vbCrLf & releaseError
            End If
            Return msg
        End If

        document.Cabecera.Referencia_Visa = cardReference
        Dim bi As String = CompleteDocument(document, Nothing, 0D, 0D, 0D)
        If bi.Length > 0 Then Return bi

        If mode = PaymentRoute.OperationMode.PrepaidCardRecharge AndAlso cardRow IsNot Nothing Then
            PrepaidCardMaintenance.LinkDocument(paymentInfo, document.Cabecera.Serie, document.Cabecera.Tipo, document.Cabecera.Numero, document.Cabecera.Terminal, document.Cabecera.Fecha)
            ' Only fills the card balance when CompleteDocument left it at zero.
            If document.Cabecera.Saldo_Tarjeta = 0D Then document.Cabecera.Saldo_Tarjeta = PrepaidCardMaintenance.GetBalance(paymentInfo)
        End If

        ' Admission consumptions are built only when the ticket printed and the demo license check
        ' passes.
        If Not document.Print(PosState.PrintDevice, False, PosState.PrintLayout, PosState.PrintOptions, PosState.PrintTarget, documentCode, -1D, True, "", Nothing) Then
            result = "ERROR 2: ERROR AL IMPRIMIR EL DOCUMENTO. " & vbCrLf & "CONSULTE AL PERSONAL"
        ElseIf DemoLicense.IsEnabled() Then
            Dim consumptions As New DsConsumiciones
            Dim lines As DsComandas.Comandas_LineasRow() = CType(Lin(1).Select("Entrada = True"), DsComandas.Comandas_LineasRow())
            If lines.Length > 0 Then
                For Each line As DsComandas.Comandas_LineasRow In lines
                    Dim article As DsParametrosTpv.Tpv_ArticulosRow = PosState.Parameters.FindArticle(line.PLU)
                    If article Is Nothing Then
                        result = "ERROR 4:NO HA SIDO POSIBLE OBTENER EL ARTÍCULO PARA LA VENTA DE ENTRADAS." & vbCrLf & "CONSULTE AL PERSONAL"
                        ' After Exit For, any consumptions already built are still assigned and
                        ' saved below, and the error stays in result.
                        Exit For
                    End If
                    Dim buildError As String = ""
                    If Not ConsumptionBuilder.BuildConsumption(PosState.Database, article, line, PosState.Warehouse, "", consumptions, buildError) Then
                        result = "ERROR 5:NO HA SIDO POSIBLE CREAR LAS CONSUMICIONES." & vbCrLf & "CONSULTE AL PERSONAL"
                        Exit For
                    End If
                Next
                ConsumptionBuilder.AssignDocument(consumptions.ConsumicionesDiscoteca, document.Cabecera)
                PosState.SaveConsumptions(consumptions, document.Cabecera.Hora_Cierre)
            End If
        End If

        ' Stock is processed even when printing or consumptions failed, because those errors are
        ' only stored in result.
        If PosState.Parameters.StockMode <> StockSettings.StockKind.NoStock Then
            Dim register As CashRegister = PosState.GetCashRegister()
            Dim updateStock As Boolean = False
            ' Stock is synchronized only in Stocks mode with sync enabled and while connected. In
            ' every other case the register still records the document.
            If context.StockMode = StockSettings.StockKind.Stocks AndAlso context.SynchronizeStock AndAlso Not zClsAplicacion.EstoyDesconectado Then updateStock = True
            If register IsNot Nothing Then
                register.AddDocument(document)
                register.UpdateStocks(updateStock, True, Nothing)
            End If
        End If

        ' Reached on every path that got past document completion, including print and consumption
        ' errors.
        Terminar()
        PosState.MainScreen.UpdateDisplay()
        Return result 'el mensaje de error o la cadena vacia
    End Function

    ''' <summary>
    ''' Maps the listed codes to negative values, for example 33 to -4. Any other code gives -1.
    ''' </summary>
    Friend Shared Function ResolveStateCode(ByVal code As Integer) As Integer
        Select Case code
            Case 26
                Return -12
            Case 29
                Return -59
            Case 33
                Return -4
            Case 34
                Return -55
            Case 41
                Return -15
            Case 44
                Return -63
            Case Else
                Return -1
        End Select
    End Function

End Class
