Imports System.Data.SqlClient
Imports Perifericos.ClsConjuntoDinero
Imports Traducs.Traducs

''' <summary>
''' Model-specific behaviour through DirectIO: per-denomination enabling, store and stacker
''' counts, and moving money to the stacker.
''' </summary>
Public Class HAL_CajonAutomaticoPosForNet_Azkoyen
    Inherits HAL_CajonAutomaticoPosForNet


    Private Const cDIRECTIOCMD_ReadDispensableCashCounts As Integer = 1
    Private Const cDIRECTIOCMD_ReadNotDispensableCashCounts As Integer = 2
    Private Const cDIRECTIOCMD_DispenseCashBillsToStacker As Integer = 3
    Private Const cDIRECTIOCMD_EnableDepositItems As Integer = 16
    Private Const cSTACKERTCOLLECTED As Integer = -1

    ''' <summary>
    ''' True when a denomination of integer value 1 exists. This decides whether rounding
    ''' applies and whether virtual cents and internal recharge are offered.
    ''' </summary>
    Private mTieneCentimos As Boolean

    Public Sub New(ByVal nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas() As DataRow, ByVal xCajonAutomatico As Microsoft.PointOfService.CashChanger)
        MyBase.New(nDecimales, drCajonAutomatico, DrMonedas, xCajonAutomatico)

        ' Only checked once the device is active; otherwise it stays False.
        If mActivo Then
            Dim m As ClsDineroCajonAutomatico = ConjuntoDinero.BuscarMonedaInteger(1)
            If m Is Nothing Then
                mTieneCentimos = False
            Else
                mTieneCentimos = True
            End If
        End If
    End Sub

    Public Overrides Sub InicializarConjuntoMonedas(ByVal drCajonAutomatico As DataRow, ByVal DrMonedas() As DataRow)
        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
    End Sub

    ''' <summary>
    ''' configura el conjunto 
    ''' </summary>
    Public Overrides Sub ConfiguraConjuntoMonedasEnHardware()

        ' Each denomination's enabled flag is sent before the base configuration runs.
        For Each dinero As ClsDineroCajonAutomatico In ConjuntoDinero.ListaDinero
            zInfoDineroToCashlogy(dinero)
        Next

        MyBase.ConfiguraConjuntoMonedasEnHardware()
    End Sub


    ''' <summary>
    ''' mueve toda la cantidad que hay en el almacen al stacker para proteger el dinero de posible sustraccion, 
    ''' previo pase de crear parte de recaudacinon
    ''' </summary>
    ''' <returns></returns>
    Public Overrides Function EnviarAlStacker() As String
        Dim Error2 As String = ""
        FormEspera.MostrarMensaje(Traduc(3343)) 'Espere...

        ' Coins go one denomination at a time, each in its own Try, so an error with any
        ' of them also reaches the returned message.
        Dim lm As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaMonedasToStack() 'devuelve un clon de la monedas 
        'enviar las monedas
        If lm IsNot Nothing AndAlso lm.Count > 0 Then
            For Each M As ClsDineroCajonAutomatico In lm
                ' Empty denominations are skipped, so no notice or dispense is issued for
                ' them.
                If M.TotalUds > 0 Then
                    Try
                        zLanzarAvisoCajon(String.Format(Traduc(4134), M.TotalUds, M.Descriptor)) 'enviar X monedas de Y al cajon
                        Dim sErrorMoneda As String = PagoDirectoDesglosado(M, OrigenTransaccion.UtilidadContabilidad)
                        If sErrorMoneda <> "" Then Error2 = Traduc(4136) & sErrorMoneda 'errore enviando al stacker el dinero.
                    Catch ex As Exception
                        Error2 = Traduc(4136) & ex.Message 'errore enviando al stacker el dinero.
                    End Try
                End If
            Next
        End If

        Try
            'Billetes en la configuracuioin del cajon son skipped

            'enviar los billetes
            lm = ConjuntoDinero.ListaBilletesToStack()
            Dim Cashcount() As Microsoft.PointOfService.CashCount = zListaDineroProcesoToCashCount(lm)
            ' Nothing means there are no notes to move, and no DirectIO is sent.
            If Cashcount IsNot Nothing Then
                zLanzarAvisoCajon(Traduc(4135)) 'enviar billetes al cajon
                mCajonAutomatico.DirectIO(cDIRECTIOCMD_DispenseCashBillsToStacker, 0, Cashcount)
            End If

        Catch ex As Exception
            Error2 = Traduc(4136) & ex.Message 'errore enviando al stacker los billetes.
        End Try

        FormEspera.Ocultar()
        Return Error2
    End Function

    Protected Overrides Function EnviarAlStackerTodo() As String
        Dim Error2 As String = ""
        FormEspera.MostrarMensaje(Traduc(3343)) 'Espere...

        Try

            ' Coins and notes go to the stacker in a single DirectIO.
            Dim Listamonedas As List(Of ClsDineroCajonAutomatico) = ConjuntoDinero.ListaDineroToStack()
            Dim Cashcount() As Microsoft.PointOfService.CashCount = zListaDineroProcesoToCashCount(Listamonedas)
            If Cashcount IsNot Nothing Then
                mCajonAutomatico.DirectIO(cDIRECTIOCMD_DispenseCashBillsToStacker, 0, Cashcount)
            End If

        Catch ex As Exception
            Error2 = Traduc(4136) & ex.Message 'errore enviando al stacker el dinero.
        End Try


        FormEspera.Ocultar()
        Return Error2
    End Function

    Public Overrides Function VaciarStacker() As String
        Dim Error1 As String = ""
        zLanzarAvisoCajon(Traduc(13262)) 'Vaciando el Stacker del cajón...
        FormEspera.MostrarMensaje(Traduc(3343)) 'Espere...


        Try


            Dim CashCounts(0) As Microsoft.PointOfService.CashCount
            ' primer contador es stacker, segundo cifra -1
            CashCounts(0) = New Microsoft.PointOfService.CashCount(Microsoft.PointOfService.CashCountType.Bill, cSTACKERTCOLLECTED, 0)
            mCajonAutomatico.AdjustCashCounts(CashCounts)

        Catch ex As Exception
            Error1 = Traduc(13263) 'Error al solicitar el vaciado del stacker.
        End Try

        FormEspera.Ocultar()
        Return Error1
    End Function

    Public Overrides Sub RellenaContabilidad(Optional ByVal SoloDesgloseAlmacen As Boolean = False)
        ' The base refresh sets TotalUds first, then the store and stacker breakdowns are
        ' read. Each read has its own Try, so one failing does not block the other, and on
        ' failure the previous values remain.
        MyBase.RellenaContabilidad(SoloDesgloseAlmacen)

        Dim Monedero As Microsoft.PointOfService.DirectIOData
        Dim Contometro As Microsoft.PointOfService.CashCounts
        Dim M As ClsDineroCajonAutomatico
        Try
            Monedero = mCajonAutomatico.DirectIO(cDIRECTIOCMD_ReadDispensableCashCounts, 0, "")
            Contometro = Monedero.Object  'En las monedas que se pueden devolver
            For Each Tk As Microsoft.PointOfService.CashCount In Contometro.Counts
                M = ConjuntoDinero.BuscarMonedaInteger(Tk.NominalValue)
                If M IsNot Nothing Then M.TotalAlmacenUds = Tk.Count
            Next

        Catch ex As Exception

        End Try


        Try
            Monedero = mCajonAutomatico.DirectIO(cDIRECTIOCMD_ReadNotDispensableCashCounts, 0, "")
            Contometro = Monedero.Object 'En las monedas que no se pueden devolver
            For Each Tk As Microsoft.PointOfService.CashCount In Contometro.Counts
                M = ConjuntoDinero.BuscarMonedaInteger(Tk.NominalValue)
                If M IsNot Nothing Then M.TotalStackerUds = Tk.Count
            Next
        Catch ex As Exception

        End Try

    End Sub


    Public Overrides Function ExisteCobroVirtualCentimos() As Boolean
        Return mTieneCentimos
    End Function

    Public Overrides Function ExisteRecargaInterna() As Boolean
        Return mTieneCentimos
    End Function

    Public Overrides Function QuebrantoDelPago(CantidadPagar As Decimal) As Decimal
        ' Devices with the 1 unit denomination pay exact amounts, so there is no loss.
        If mTieneCentimos Then Return 0

        Dim CantidadSuelta As Decimal
        ' Rounds up to the next 0.05 and returns the difference. Example: 12.32 gives
        ' Int(246.4) = 246, so 12.30; that differs, so 12.35, and 0.03 is returned. Exact
        ' multiples return 0.
        CantidadSuelta = Int(CantidadPagar / 0.05D) * 0.05D

        If CantidadSuelta <> CantidadPagar Then
            CantidadSuelta += 0.05D
        End If

        Return CantidadSuelta - CantidadPagar

    End Function

    Private Sub zInfoDineroToCashlogy(M As ClsDineroCajonAutomatico)
        If M Is Nothing Then Exit Sub
        ' Entries without a positive value are never sent.
        If M.ValorInteger <= 0 Then Exit Sub

        Try

            Dim VmString As String
            Dim Habilitado As Integer
            If Not M.Deshabilitar Then
                Habilitado = 1
            Else
                Habilitado = 0
            End If

            If M.EsMoneda Then
                ' Coins are sent as "value:flag". Notes get a leading ";". The flag is 1 when
                ' enabled.
                VmString = String.Format("{0}:{1}", M.ValorInteger, Habilitado)
            Else
                VmString = String.Format(";{0}:{1}", M.ValorInteger, Habilitado)
            End If
            mCajonAutomatico.DirectIO(cDIRECTIOCMD_EnableDepositItems, 0, VmString)
        Catch ex As Exception

        End Try

    End Sub

End Class
