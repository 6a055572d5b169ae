Imports System.Threading
Imports BrariZo
Imports Traducs

Public Class HAL_CashKeeper
    Inherits HAL_CajonAutomatico

#Region "Constantes de estados / errores y demás de Cash Keeper"

    ''' <summary>
    ''' These values are compared with CK.State().
    ''' </summary>
    Private Const CK_CLOSED As Byte = 0 'Port closed
    Private Const CK_IDLE As Byte = 1 'Device Disabled, CashKeeper disabled, waiting enable device
    Private Const CK_ENABLED As Byte = 2 'Device enabled, waiting value insertion
    Private Const CK_ENABLED_VALIDATING As Byte = 7 'CashKeeper is enabled and validating notes
    Private Const CK_PAYING As Byte = 3 'Paying process, and CashKeeper enable
    Private Const CK_FLOATING As Byte = 4 'Float process, and CashKeeper enable
    Private Const CK_EMPTYING As Byte = 5 'Empty process, and CashKeeper enable
    Private Const CK_ERROR As Byte = 6 'CashKeeper error, review cabling and pin values for door and coins sensors

    Private Const SHOW_INI As Byte = 0 'Initial coins
    Private Const SHOW_MAX As Byte = 1 'Max coins
    Private Const SHOW_INH As Byte = 2 'Inhibit status
    Private Const SHOW_PAY As Byte = 3 'Payment coins

    Private Const PROC_OK As Byte = 16 'Operation success
    Private Const PROC_NG As Byte = 32 'Operation error or device changes state

#End Region


#Region "Variables locales"

    ''' <summary>
    ''' WithEvents lets the Handles subs below receive device events.
    ''' </summary>
    Protected WithEvents CK As ElneNor

    Private CK_PortB As Byte
    Private CK_PortD As Byte
    Private CK_PortH As Byte
    Private CK_PortP As Byte

    Private mEventoDisabled As Boolean

    Private UltimaOperationFinalizada As Byte

#End Region

#Region "Constructor"

    Public Sub New(nDecimales As Integer, drCajonAutomatico As DataRow, DrMonedas() As DataRow)
        MyBase.New(nDecimales, drCajonAutomatico)

        mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.MantenerEnAlmacen

        FormEspera.MostrarMensaje(Traduc(4229)) '"Inicializando cash keeper"

        Try
            'Los de la base de datos
            CK_PortB = CType(drCajonAutomatico("CK_PortB"), Byte)
            CK_PortD = CType(drCajonAutomatico("CK_PortD"), Byte)
            CK_PortH = CType(drCajonAutomatico("CK_PortH"), Byte)
            CK_PortP = CType(drCajonAutomatico("CK_PortP"), Byte)

            'Creamos el objeto 
            CK = New BrariZo.ElneNorClass
        Catch ex As Exception
            ErrorCreacionDispositivo = Traduc(4230) & " " & ex.Message
        End Try

        ' A port left at 0 counts as not configured. If reading the row threw, the ports stay 0
        ' and this message replaces the one set in the catch.
        If CK_PortB = 0 OrElse CK_PortD = 0 OrElse CK_PortH = 0 OrElse CK_PortP = 0 Then
            FormEspera.Ocultar()
            ErrorCreacionDispositivo = Traduc(4231)
            Exit Sub
        End If

        Try
            'Marcamos que esta activo
            ErrorCreacionDispositivo = Habilitar(True)

            If mActivo Then
                'Inicializa el conjunto de monedas
                InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
                'Inicializa la configuración
                ConfiguraConjuntoMonedasEnHardware()
            End If
        Catch ex As Exception
            ' Clearing CK makes every other member take its "CK Is Nothing" early return.
            mActivo = False
            CK = Nothing
            ErrorCreacionDispositivo = Traduc(4232) & " " & ex.Message
        End Try

        FormEspera.Ocultar()
    End Sub


#End Region

#Region "Funciones y subrutinas implementables"

    Public Overrides Function Habilitar(b As Boolean) As String
        If CK Is Nothing Then
            MyBase.Habilitar(False)
            Return ""
        End If

        ' Asking for the state already held does nothing, so Connect and StartUp are not repeated.
        If b = mActivo Then Return ""

        ' The base flag is set before connecting, and every failure path below resets it to False.
        MyBase.Habilitar(b)

        Try
            If b Then
                If CK.Connect("127.0.0.1", 8001, 8002, 0, 100001) = 0 Then
                    ErrorCreacionDispositivo = zDameCadenaError(Traduc(4233)) 'Error al conectar
                    MyBase.Habilitar(False)
                    Return ErrorCreacionDispositivo
                End If

                ' StartUp runs only when State is 0 (CK_CLOSED). If the device is already running,
                ' connecting is enough.
                If CK.State() = 0 Then
                    If CK.StartUp(False, CK_PortB, CK_PortD, CK_PortH, CK_PortP, 254, 254, (8)) = 0 Then
                        ErrorCreacionDispositivo = zDameCadenaError(Traduc(4234)) 'Error al iniciar el cash keeper
                        MyBase.Habilitar(False)
                        Return ErrorCreacionDispositivo
                    End If
                End If
            Else
                CK.Terminate()
            End If
        Catch ex As Exception
            MyBase.Habilitar(False)
            Return ex.Message
        End Try

        'Cuando estamos aqui es que nada se ha jodido
        Return ""
    End Function

    Public Overrides Function Reiniciar() As String
        If CK Is Nothing Then Return ""

        FormEspera.MostrarMensaje(Traduc(4235)) '"Inicializando cash keeper"

        Try
            CK.Reset()
            CK.DiscardOperation(UltimaOperationFinalizada)
        Catch ex As Exception
            FormEspera.Ocultar()
            Return ex.Message
        End Try

        FormEspera.Ocultar()

        Return ""
    End Function

    Public Overrides Function ProcesoLimpieza() As String
        Dim cad As String = ""

        If CK Is Nothing Then
            Return Traduc(4236) 'Dispositivo no configurado
        End If

        FormEspera.MostrarMensaje(Traduc(4237)) '"Espere mientras se contabiliza el dinero"

        If CK.CleanBulk(1, False) = 0 Then
            cad = zDameCadenaError(Traduc(4238)) 'Error al contabilizar
        End If

        FormEspera.Ocultar()

        Return cad
    End Function


    Public Overrides Sub InicializarConjuntoMonedas(drCajonAutomatico As DataRow, DrMonedas() As DataRow)
        'Mete las monedas que trajo :
        Dim Valores As Integer
        Dim M As ClsDineroCajonAutomatico

        ' Denominations are in the integer units used by ValorInteger and DecimalToInteger, coins
        ' first and then notes.
        Dim MonedasS() As Integer = New Integer() {2, 5, 10, 20, 50, 100, 200}
        Dim BilletesS() As Integer = New Integer() {500, 1000, 2000, 5000, 10000, 20000, 50000}

        For Each Valores In MonedasS
            M = ConjuntoDinero.AddInteger(Valores)
            M.EsMoneda = True
            M.Pagable = True
            M.Cobrable = True
            ' Each denomination's current stock is read from the device as soon as it is added.
            zInfoCashKeeperToDinero(M)
        Next

        For Each Valores In BilletesS
            M = ConjuntoDinero.AddInteger(Valores)
            M.EsBillete = True
            M.Pagable = True
            M.Cobrable = True
            zInfoCashKeeperToDinero(M)
        Next

        'Ahora delega en la clase base
        MyBase.InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)

    End Sub

    Public Overrides Sub ConfiguraConjuntoMonedasEnHardware()
        'Configura las monedas con lo que le ha pedido el usuario:
        Dim d As ClsDineroCajonAutomatico

        For Each d In Me.ConjuntoDinero.ListaDinero
            zInfoDineroToCashKeeper(d)
        Next

        ' Runs after every denomination's levels have been written to the device.
        MyBase.ConfiguraConjuntoMonedasEnHardware()
    End Sub


    Public Overrides Sub RellenaContabilidad(Optional SoloDesgloseAlmacen As Boolean = False)
        'Saca las monedas que tiene actualmente :
        Dim d As ClsDineroCajonAutomatico
        If Not mActivo Then Exit Sub
        For Each d In Me.ConjuntoDinero.ListaDinero
            zInfoCashKeeperToDinero(d, SoloDesgloseAlmacen)
        Next
    End Sub

    ''' <summary>
    ''' Entered amounts arrive through CK_ValueIN instead.
    ''' </summary>
    Protected Overrides Sub RellenaDineroEntrado()
    End Sub

    Public Overrides Function TotalDineroEntrado() As Decimal
        If Not mActivo OrElse CK Is Nothing Then Return 0
        Return Me.ConjuntoDinero.IntegerToDecimal(CK.ValueIN(255))
    End Function

    Public Overrides Function PagoDirecto(Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As HAL_CajonAutomatico.OrigenTransaccion) As String
        Dim cad As String = ""
        CambiosAnyadidos = 0
        ' CambiosAnyadidos is always 0 from this method, and an inactive device returns the same
        ' empty string as success.
        If Not mActivo OrElse CK Is Nothing Then Return ""

        Try
            Dim ValorInt As Integer = Me.ConjuntoDinero.DecimalToInteger(Cantidad)

            If CK.Pay(ValorInt, False) = 0 Then
                cad = zDameCadenaError(Traduc(4239)) 'Error al pagar
            End If

            If cad = "" Then
                FormEspera.MostrarMensaje(Traduc(4240)) '"Pagando....")
                ' Returns as soon as the state leaves CK_PAYING, whatever the new state is.
                While CK.State() = CK_PAYING
                    Application.DoEvents()
                    Thread.Sleep(50)
                End While
                FormEspera.Ocultar()
            End If

            ' Runs even when Pay failed, and a failure here replaces any earlier message.
            If CK.DiscardOperation(UltimaOperationFinalizada) = 0 Then
                cad = zDameCadenaError(Traduc(4241)) 'Error al pagar
            End If

        Catch ex As Exception
            cad = ex.Message
        End Try

        Return cad
    End Function

    Public Overrides Function PagoDirectoDesglosado(Mx As List(Of ClsDineroCajonAutomatico), Origen As HAL_CajonAutomatico.OrigenTransaccion) As String

        Dim cad As String = ""
        Dim Cants As String = ""

        Dim d As ClsDineroCajonAutomatico 'For cada rodilla

        If Not mActivo OrElse CK Is Nothing Then Return ""

        ' Values and counts are appended in the same order, so the nth value pairs with the nth
        ' count. For example, three 200s and one 500 give "200,500" and "3,1". Entries with zero
        ' units are left out.
        For Each d In Mx
            If d.TotalUds > 0 Then
                If cad <> "" Then
                    cad &= ","
                End If
                cad &= d.ValorInteger

                If Cants <> "" Then
                    Cants &= ","
                End If
                Cants &= d.TotalUds

            End If
        Next

        Dim cadError As String = ""

        If CK.PaySpecific(cad, Cants, False) = 0 Then
            cadError = zDameCadenaError(Traduc(4242)) 'Error al pagar
        End If

        If cadError = "" Then
            FormEspera.MostrarMensaje(Traduc(4240)) '"Pagando....")
            While CK.State() = CK_PAYING
                Application.DoEvents()
                Thread.Sleep(50)
            End While
            FormEspera.Ocultar()
        End If

        If CK.DiscardOperation(UltimaOperationFinalizada) = 0 Then
            cadError = zDameCadenaError(Traduc(4241)) 'Error al pagar
        End If

        Return cadError
    End Function


    ''' <summary>
    ''' If the integer scale is hundredths, 2 and 5 are the smallest coins. No mix of 2s and 5s
    ''' makes 1 or 3 (4 = 2+2, 6 = 2+2+2, 7 = 2+5), so only 0.01 and 0.03 leave a 0.01 shortfall.
    ''' </summary>
    Public Overrides Function QuebrantoDelPago(CantidadPagar As Decimal) As Decimal
        'Devuelve el desfase en el pago con monedas
        If CantidadPagar = 0.01D OrElse CantidadPagar = 0.03D Then
            Return 0.01D
        End If
        Return 0
    End Function

    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional Origen As OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String
        'Esta llamada se produce al iniciar un cobro

        Dim cad As String = ""

        If Not mActivo OrElse CK Is Nothing Then Return Traduc(4010) 'Dispositivo no inicializado

        'Establecemos el objetivo
        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)

        'Debe iniciarse el evento de dinero entrado (Por si lleva alguna moneda en la tolva
        cad = DameErrorCobro(EstadoProcesoCobro.IniciarProceso) 'Que compruebe errores antes y después

        If cad <> "" Then Return cad

        ' Already accepting money, so the device is not enabled a second time.
        If CK.State() = CK_ENABLED OrElse CK.State() = CK_ENABLED_VALIDATING Then Return ""

        Try
            'Primer paso : Debemos habilitar el cashkeeper
            If CK.Enable() = 0 Then
                cad = zDameCadenaError(Traduc(4243)) 'Error al habilitar el dispositivo
            Else
                CK.AlternateOperation(0)
            End If


            Return cad
        Catch ex As Exception
            Return Traduc(4244) & ex.Message
        End Try
    End Function

    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        Dim cad As String = ""

        If Not mActivo OrElse CK Is Nothing Then Return Traduc(4010) 'Dispositivo no inicializado

        'Lo único que hacemos es detener la entrada de monedas
        If CK.State() = CK_IDLE Then Return ""

        Try
            'Terminamos la operación
            mEventoDisabled = False

            ' Totalizes at the amount inserted so far, which closes the collection at what the
            ' customer actually paid.
            If CK.Totalize(CK.ValueIN(255), True) = 0 Then
                cad = zDameCadenaError(Traduc(4245)) 'Error al terminar el proceso
            Else
                FormEspera.MostrarMensaje(Traduc(4246)) '"Terminando proceso, espere....")
                ' The loop ends only when CK_Disabled sets mEventoDisabled, so the flag must be
                ' cleared before Totalize, as above. DoEvents keeps the UI thread handling
                ' messages while it polls every 50 ms.
                While Not mEventoDisabled
                    Application.DoEvents()
                    Thread.Sleep(50)
                End While
                FormEspera.Ocultar()
            End If

            If CK.DiscardOperation(UltimaOperationFinalizada) = 0 Then
                cad = zDameCadenaError(Traduc(4241)) 'Error al descartar operacion
            End If

            Return cad

        Catch ex As Exception
            Return Traduc(4244) & ex.Message
        End Try
    End Function

    Public Overrides Function DameErrorCobro(tipo As EstadoProcesoCobro) As String
        Return zDameCadenaError(Traduc(4247)) 'Puede cancelar el proceso
    End Function

    Public Overrides Function DameErrorPago() As String
        Return zDameCadenaError(Traduc(4248)) 'Error al pagar. Devuelte el ticket por el lector
    End Function


    Public Overrides Function AutoconfiguraDispositivo(dr As DataRow) As String
        Dim CK_PortB As Byte
        Dim CK_PortD As Byte
        Dim CK_PortH As Byte
        Dim CK_PortP As Byte

        Dim cad As String = ""

        FormEspera.MostrarMensaje(Traduc(4229)) '"Inicializando cash keeper"

        Try
            ' AutoDetect runs only if Connect returned 1. It fills these local ports, which shadow
            ' the fields, so only dr gets the detected values.
            If CK.Connect("127.0.0.1", 8001, 8002, 0, 100001) = 1 AndAlso CK.AutoDetect(CK_PortB, CK_PortD, CK_PortH, CK_PortP) = 1 Then
                dr("CK_PortB") = CK_PortB
                dr("CK_PortD") = CK_PortD
                dr("CK_PortH") = CK_PortH
                dr("CK_PortP") = CK_PortP
            Else
                cad = Traduc(4249) '"El cash keeper no responde en ninguno de los puertos"
            End If

        Catch ex As Exception
            cad = Traduc(4250) & " " & ex.Message
        End Try

        ' Habilitar(False) terminates the connection only if the device was marked active.
        Habilitar(False)

        FormEspera.Ocultar()

        Return cad
    End Function


    Protected Overrides Sub LiberarRecursos()
        If CK IsNot Nothing Then
            Try
                ' Any automatic collection is marked cancelled before the device is disabled.
                mCobroAutomaticoCancelado = True
                Habilitar(False)
            Catch ex As Exception
                'No se hace nada
            End Try
        End If
        ' Checked again so that Terminate runs even when Habilitar returned early because the
        ' device was already marked inactive.
        If CK IsNot Nothing Then
            Try
                CK.Terminate()
                CK = Nothing
            Catch ex As Exception
                'No se hace nada
            End Try
        End If
    End Sub

#End Region


#Region "EVENTOS"

    Private Sub CK_Disabled(ByRef State As Byte, ByRef Operation As Byte, ByRef CurrentValue As Integer) Handles CK.Disabled
        ' The Disabled event records which operation just ended. Every later DiscardOperation call
        ' passes this value, so it must be stored before mEventoDisabled releases a waiting loop.
        UltimaOperationFinalizada = Operation
        'Ha habido una desconexión en el lector : Desplaza o emite errores
        mEventoDisabled = True
    End Sub

    Private Sub CK_Error1(ByRef Code As Integer, ByRef Description As String, ByRef State As Byte) Handles CK.[Error]
        'Hay un error.. MOsTRARSELO AL USUARIO ?
    End Sub

    Private Sub CK_LowLevel(ByRef ValuesInfo As String, ByRef LevelsInfo As String) Handles CK.LowLevel
        'Hata las narices de monedas
    End Sub

    Private Sub CK_MaxCoinsWarning(ByRef ValuesInfo As String, ByRef NumberInfo As String) Handles CK.MaxCoinsWarning
        'No me da la puñeta gana de contar las monedas que tengo 
    End Sub

    Private Sub CK_ProcessInterrupted(ByRef State As Byte, ByRef Value As Integer, ByRef Target As Integer, ByRef Operation As Byte) Handles CK.ProcessInterrupted
        'Han cortado el cable mientras devolvia cambio o recogia dinero del usuario
    End Sub

    Private Sub CK_ProtectedValueNote(ByRef Value As Integer, ByRef PayoutNeeds As Integer, ByRef TotalChange As Integer, ByRef Operation As Byte) Handles CK.ProtectedValueNote
        'Está reservando billetes porque todavía necesita llegar a la canitdad de caja con billetes pequeños
    End Sub

    Private Sub CK_StateChange(ByRef CurrentState As Byte, ByRef OldState As Byte) Handles CK.StateChange
        'Ha cambiado de un estado a otro completamente
    End Sub

    Private Sub CK_ValueIN(ByRef CurrentValue As Integer, ByRef Target As Integer, ByRef Operation As Byte) Handles CK.ValueIN_Event
        'Va entrando dinero
        zLanzarHayEntradaDinero(Me.ConjuntoDinero.IntegerToDecimal(CurrentValue))
    End Sub

    Private Sub CK_ValueOUT(ByRef CurrentValue As Integer, ByRef Target As Integer, ByRef Operation As Byte) Handles CK.ValueOUT_Event
        'Progreso de pago
    End Sub

    Private Sub CK_ValueToCashBox(ByRef CurrentValue As Integer, ByRef Target As Integer, ByRef Operation As Byte) Handles CK.ValueToCashBox_Event
        'Va pasando dinero al stacker
    End Sub

    Private Sub CK_Warning(ByRef Code As Integer, ByRef Description As String) Handles CK.Warning
        'Me mandan un warning : No me inmuta
    End Sub

#End Region


#Region "Funciones utilies (especificas de cash keeper)"

    Private Sub zInfoCashKeeperToDinero(M As ClsDineroCajonAutomatico, Optional SoloDesgloseAlmacen As Boolean = False)
        Dim ValorInt As Integer
        Dim UdsAlmacen As Integer
        Dim udsStacker As Integer

        If CK Is Nothing OrElse M Is Nothing Then Exit Sub

        ValorInt = M.ValorInteger
        ' Zero or negative values are never sent to the device.
        If ValorInt <= 0 Then Exit Sub

        Try
            'Unidades en el almacen del cash keeper
            CK.GetCurrentLevel(ValorInt, UdsAlmacen, False)

            'Unidades en el stacker
            If Not SoloDesgloseAlmacen Then
                CK.GetCashBoxLevel(ValorInt, udsStacker)
            End If

        Catch ex As Exception

        End Try

        ' If a device call throws, the counts not yet read stay 0. With SoloDesgloseAlmacen the
        ' stacker count is 0, so TotalUds equals the storage count.
        M.TotalAlmacenUds = UdsAlmacen
        M.TotalStackerUds = udsStacker
        M.TotalUds = UdsAlmacen + udsStacker
    End Sub

    Private Sub zInfoDineroToCashKeeper(M As ClsDineroCajonAutomatico)
        Dim ValorInt As Integer

        If CK Is Nothing OrElse M Is Nothing Then Exit Sub

        ValorInt = M.ValorInteger
        If ValorInt <= 0 Then Exit Sub

        Try
            CK.SetInitialLevel(ValorInt, M.FondoCajaUds)
            CK.SetMaxLevel(ValorInt, M.AlarmaDeMaximoUds)
            If Not M.Deshabilitar Then
                ' Inhibit state 0 accepts the denomination and 1 rejects it, following
                ' Deshabilitar.
                CK.SetInhibitState(ValorInt, 0)
            Else
                CK.SetInhibitState(ValorInt, 1)
            End If

        Catch ex As Exception

        End Try
    End Sub


    Private Function zDameCadenaError(sIntro As String) As String
        ' The message is empty unless ErrorCode is above 0. For example, code 12 gives "intro:
        ' (12) - description".
        If CK.ErrorCode > 0 Then
            Return String.Format("{0}: ({1}) - {2}", sIntro, CK.ErrorCode, CK.ErrorDescription)
        End If
        Return ""
    End Function

    Public Overrides Function EnviarAlStacker() As String
        Dim cad As String = ""
        FormEspera.MostrarMensaje(Traduc(3343)) '"Espere mientras se contabiliza el dinero"

        Dim cad1 As String = ""
        Dim cad2 As String = ""

        Dim lista As List(Of ClsDineroCajonAutomatico) = Me.ConjuntoDinero.ListaDineroToStack

        For Each d As ClsDineroCajonAutomatico In lista
            If cad1 <> "" Then
                cad1 &= ","
            End If
            cad1 &= d.ValorInteger

            If cad2 <> "" Then
                cad2 &= ","
            End If
            cad2 &= d.TotalUds.ToString
        Next

        Try
            ' Cleared before emptying so that only the Disabled event for this operation ends the
            ' wait.
            mEventoDisabled = False

            ' Unlike most calls here, a non-zero result means the request was accepted.
            If CK.EmptyDeviceSpecific(cad1, cad2) <> 0 Then
                'Vamos a esperar a que nos defecuen que ha terminado la operacion
                While Not mEventoDisabled
                    Application.DoEvents()
                    Thread.Sleep(50)
                End While
            Else
                cad = zDameCadenaError(Traduc(4251)) 'No se puede suministrar ese dinero
            End If

            If CK.DiscardOperation(UltimaOperationFinalizada) = 0 Then
                cad = zDameCadenaError(Traduc(4241)) 'Error al pagar
            End If
        Catch ex As Exception
            cad = Traduc(4250) & ex.Message 'Error al
        End Try

        FormEspera.Ocultar()

        Return cad

    End Function

    Protected Overrides Function EnviarAlStackerTodo() As String
        Dim cad As String = ""

        FormEspera.MostrarMensaje(Traduc(3343)) '"Espere mientras se contabiliza el dinero"
        'Esto quiere decir que quiere sacarlo todo del dispositivo:
        Try
            mEventoDisabled = False

            If CK.EmptyDevice(5) <> 0 Then
                'Vamos a esperar a que nos defecuen que ha terminado la operacion
                While Not mEventoDisabled
                    Application.DoEvents()
                    Thread.Sleep(50)
                End While
            Else
                cad = zDameCadenaError(Traduc(4251)) 'No se puede suministrar ese dinero
            End If

            If CK.DiscardOperation(UltimaOperationFinalizada) = 0 Then
                cad = zDameCadenaError(Traduc(4241)) 'Error al pagar
            End If
        Catch ex As Exception
            cad = Traduc(4250) & ex.Message 'Error al
        End Try

        FormEspera.Ocultar()

        Return cad
    End Function

    Public Overrides Function VaciarStacker() As String
        Dim cad As String = ""
        FormEspera.MostrarMensaje(Traduc(3343)) '"Espere mientras se contabiliza el dinero"

        Try
            'Sacamos billetes y monedas
            If CK.EmptyCashBox(0) = 0 Then
                cad &= Traduc(4252) 'No se ha podido vaciar el stacker de monedas. Vacíelo manualmente
            End If
            If CK.EmptyCashBox(1) = 0 Then
                cad &= Traduc(4253) 'No se ha podido vaciar el stacker de billetes. Vacíelo manualmente
            End If


            If CK.DiscardOperation(UltimaOperationFinalizada) = 0 Then
                cad = zDameCadenaError(Traduc(4241)) 'Error al pagar
            End If
        Catch ex As Exception
            cad = Traduc(4250) & ex.Message 'Error al descargar el dinero
        End Try

        FormEspera.Ocultar()

        Return cad
    End Function

    Public Overrides Function Contadores_a_cero() As String

        Dim m As ClsDineroCajonAutomatico
        Dim cad As String = ""
        Try

            For Each m In Me.ConjuntoDinero.ListaDinero
                ' Forces the stored count of every denomination to 0. RellenaContabilidad then
                ' reads the device back, even after an exception.
                CK.ForceCoinLevel(m.ValorInteger, 0, False)
            Next
        Catch ex As Exception
            cad = Traduc(4250) & ex.Message 'Error al
        End Try


        RellenaContabilidad()

        Return cad
    End Function

#End Region

End Class
