' Adapts a networked automatic cash drawer client, ClienteProsegurAsync, to the
' HAL_CajonAutomatico base interface. The constructor reads connection settings from a DataRow,
' creates the client, enables the device and loads the coin set. Charges and payouts both go
' through OperationRequest, which starts an asynchronous operation on the client. It then waits,
' pumping UI messages, until the FinProcesoTransaccion handler stores the response and clears
' TransaccionEnCurso. Cent totals from that response become decimal amounts in fields, which
' TotalDineroEntrado and CantidadNoPagada report and EntradaDineroFinalizar uses to decide whether
' to cancel by the stored transaction ID.
Imports System.ComponentModel
Imports Perifericos.CajonAutomatico
Imports Perifericos.CajonAutomatico.Prosegur
Imports Traducs


Public Class HAL_CajonProsegur
    Inherits Perifericos.HAL_CajonAutomatico

    ''' <summary>
    ''' Holds only the host part when the configured value is "host:port", for example "host:9000"
    ''' gives Servidor "host" and Puerto 9000.
    ''' </summary>
    Private Servidor As String = ""
    Private Puerto As Int32
    Private Usuario As String = ""
    Private Password As String = ""

    '----------------------------------------------------------------------------------------------------------------------------
    'Ċ   Gestión de los eventos
    '----------------------------------------------------------------------------------------------------------------------------
    Protected WithEvents mProsegur As Prosegur.ClienteProsegurAsync
    ''' <summary>
    ''' Built fresh by each OperationRequest call and reused by OperationCancel, so a cancel always
    ''' targets the most recent operation.
    ''' </summary>
    Private sIDtransaccion As String

    Private mTotalDineroEntrado As Decimal = 0
    ''' <summary>
    ''' Starts as the whole requested total and is then replaced by the device's TotalNotDispensed
    ''' converted from cents.
    ''' </summary>
    Private mTransaccionCantidadNoPagada As Decimal = 0
    ''' <summary>
    ''' Stops EntradaDineroFinalizar from sending a second cancel; reset in EntradaDineroIniciar.
    ''' </summary>
    Private mOperacionCancelada As Boolean = False

    Private sMensajeErrorActivo As String = ""                      'Ċ   En el Activar, si hiciera falta, se buscará un error en el último estado y se ańade aqui. NO DEBE de cambiar en el resto de interacciones con el Cajón.
    Private sMensajeErrorPago As String = ""                        'Ċ   Error específico que lanza PagoDirecto. Comprobar en PagoDirecto y devolver su valor en DameErrorPago
    Private sMensajesAviso As String = ""                           'Ċ   Aviso que siempre se lanzará cuando pueda. BUFFER. Comprobar en objeto y agotar el buffer en DameAvisos

    ''' <summary>
    ''' Set True before a device call and cleared only by the FinProcesoTransaccion handler; the
    ''' wait loop spins on it.
    ''' </summary>
    Private TransaccionEnCurso As Boolean = False
    Private RespuestaTransaccion As Prosegur.Models.Respuesta

    Public Sub New(nDecimales As Integer, drCajonAutomatico As DataRow, DrMonedas() As DataRow, logDir As String, activarLog As Boolean)
        MyBase.New(nDecimales, drCajonAutomatico)

        'Ċ   Propiedades del cajón
        mNecesitaLiberarseEnMenuGeneral = True

        mAdmiteContabilidad = False             'Ċ   Puede Contar dinero
        mAdmiteRecaudacion = False              'Ċ   Puede Recaudar
        mAdmitePagoDesglosado = False           'Ċ   Puede realizar Pagos con ciertos billetes
        mAdmiteCambioDirecto = True             'Ċ   Puede realizar Pagos en general
        mAdmiteBackOffice = False               'Ċ   Se maneja por Back Office
        mAdmiteFPAlternativa = False            'Ċ   Admite asignar su máximo de 3 monedas a una FP en uso directo.(Guardando en el DR la ID correcta)
        mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.NoImplementado


        'Ċ   Creamos el objeto..
        FormEspera.MostrarMensaje(String.Format(Traduc(19487), "CAJÓN PROSEGUR PAY"))


        Try
            ' With no DataRow, empty credentials and port 0 are passed to the client.
            If Not (drCajonAutomatico Is Nothing) Then
                Servidor = drCajonAutomatico("ProsegurIP")
                If Servidor.Contains(":") Then
                    ' Only the text after the first colon is parsed; if it is not numeric,
                    ' TryParse leaves Puerto at 0.
                    Int32.TryParse(Servidor.Split(":")(1), Puerto)
                    Servidor = Servidor.Split(":")(0)
                End If
                Usuario = drCajonAutomatico("ProsegurUser")
                Password = drCajonAutomatico("ProsegurPassword")
            End If

            ' Exceptions from reading the DataRow columns or creating the client are caught below
            ' and turned into ErrorCreacionDispositivo.
            mProsegur = New Prosegur.ClienteProsegurAsync(Usuario, Password, Servidor, Puerto, activarLog, logDir)

        Catch ex As Exception
            zLogPerifericos.Add($"Cajón Prosegur Pay Exception [New]: {ex.Message}")
            ErrorCreacionDispositivo = String.Format(Traduc(19489), "CAJÓN PROSEGUR PAY", ex.Message)

        End Try

        ' Habilitar runs only if creation succeeded, and its returned text becomes the creation
        ' error.
        If ErrorCreacionDispositivo = "" Then
            'Ċ   Activamos puerto y cajón
            ErrorCreacionDispositivo = Habilitar(True)


            ' The coin set is loaded and sent to hardware only when Habilitar left the device
            ' active.
            If mActivo Then
                InicializarConjuntoMonedas(drCajonAutomatico, DrMonedas)
                ConfiguraConjuntoMonedasEnHardware()

            End If
        End If

        ' Final activity is decided by the error text alone, overriding whatever Habilitar set.
        If ErrorCreacionDispositivo = "" Then
            mActivo = True
        Else
            mActivo = False
            LiberarRecursos()
        End If

        FormEspera.Ocultar()
    End Sub

    Private Sub mProsegur_Status(msg As String) Handles mProsegur.Status

    End Sub

    Private Sub mProsegur_InicioProcesoTransaccion() Handles mProsegur.InicioProcesoTransaccion

    End Sub

    ''' <summary>
    ''' Raised by the client when an operation ends; clearing the flag here is what lets
    ''' TransaccionEsperarRespuestaUIResponsiva return.
    ''' </summary>
    Private Sub mProsegur_FinProcesoTransaccion(resp As Models.Respuesta) Handles mProsegur.FinProcesoTransaccion
        RespuestaTransaccion = resp
        TransaccionEnCurso = False
    End Sub

    ''' <summary>
    ''' Must run before the device call so that a response left from an earlier operation is not
    ''' returned.
    ''' </summary>
    Private Sub TransaccionIniciarVariables()
        TransaccionEnCurso = True
        RespuestaTransaccion = Nothing
    End Sub

    ''' <summary>
    ''' Blocks the caller but processes Windows messages every 100 ms, so the form stays responsive
    ''' and the completion event can be delivered; it returns only after the handler clears the
    ''' flag.
    ''' </summary>
    Private Function TransaccionEsperarRespuestaUIResponsiva() As Prosegur.Models.Respuesta
        While TransaccionEnCurso
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(100)
        End While

        Return RespuestaTransaccion
    End Function

    ''' <summary>
    ''' Cancels using the stored sIDtransaccion and the terminal number, not the parameter, and
    ''' always returns an empty string.
    ''' </summary>
    Private Function OperationCancel(transactionID As String) As String
        mProsegur.CancelarCobroCajon(sIDtransaccion, CInt(TrazaTerminal))

        Return ""
    End Function

    ''' <summary>
    ''' The sign picks the direction: positive starts a charge and negative starts a payout of the
    ''' absolute value. Zero returns an error response without contacting the device. The ID looks
    ''' like "T3-" plus the origin text and a yyMMdd-HHmmss-fff timestamp.
    ''' </summary>
    Private Function OperationRequest(cantidad As Decimal) As Prosegur.Models.Respuesta
        Dim respuesta As Prosegur.Models.Respuesta
        Dim ahora As Date = DateTime.Now
        sIDtransaccion = String.Format("T{0}-{1}-{2}", TrazaTerminal, TrazaOrigen.ToString(), ahora.ToString("yyMMdd-HHmmss-fff"))

        If cantidad > 0 Then
            TransaccionIniciarVariables()
            mProsegur.IniciarCobroCajon(cantidad, sIDtransaccion, CInt(TrazaTerminal))
            respuesta = TransaccionEsperarRespuestaUIResponsiva()

        ElseIf cantidad < 0 Then
            TransaccionIniciarVariables()
            mProsegur.IniciarPagoCajon(-cantidad, sIDtransaccion, CInt(TrazaTerminal))
            respuesta = TransaccionEsperarRespuestaUIResponsiva()

        Else
            Return New Prosegur.Models.Respuesta("ERROR: OPERACIÓN DE 0€")

        End If

        Return respuesta
    End Function

    Public Overrides Function AdmiteCancelarCobro() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Negates Cantidad so OperationRequest takes the payout branch; CambiosAnyadidos is always
    ''' returned as 0.
    ''' </summary>
    Public Overrides Function PagoDirecto(Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, Origen As HAL_CajonAutomatico.OrigenTransaccion) As String
        sMensajeErrorPago = ""
        CambiosAnyadidos = 0

        Try
            Dim respuesta = OperationRequest(-Cantidad)

            ' The device reports cents, so a TotalNotDispensed of 250 becomes 2.50.
            mTransaccionCantidadNoPagada = respuesta.TotalNotDispensed / 100

            If respuesta.Ok = False Then
                sMensajeErrorPago = respuesta.DescError

                ' A failed response with no description still yields a non-empty error so the
                ' caller sees a failure.
                If String.IsNullOrWhiteSpace(sMensajeErrorPago) Then
                    sMensajeErrorPago = "ERROR"
                End If
            End If

        Catch ex As Exception
            sMensajeErrorPago = ex.Message

        End Try

        ' Any error, including a caught exception, is also raised as a drawer warning.
        If sMensajeErrorPago <> "" Then
            zLanzarAvisoCajon(sMensajeErrorPago)
        End If

        Return sMensajeErrorPago
    End Function

    ''' <summary>
    ''' Resets per-transaction state and calls the base before rejecting a zero total, so the base
    ''' is notified even then.
    ''' </summary>
    Public Overrides Function EntradaDineroIniciar(TotalDeseado As Decimal, Optional Origen As HAL_CajonAutomatico.OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String
        mTotalDineroEntrado = 0
        mTransaccionCantidadNoPagada = TotalDeseado

        sMensajeErrorActivo = ""
        sMensajeErrorPago = ""
        mOperacionCancelada = False

        MyBase.EntradaDineroIniciar(TotalDeseado, Origen, Operador, Terminal)

        If TotalDeseado = 0 Then
            Return Traduc(22623)        '"Total 0. ¿Dato erróneo?"
        End If

        Try
            Dim respuesta = OperationRequest(TotalDeseado)

            ' A response is accepted if it is Ok or if some amount was not dispensed. The net
            ' amount entered is deposited minus dispensed in cents, so 2000 and 550 give 14.50.
            If respuesta.Ok OrElse respuesta.TotalNotDispensed > 0 Then
                mTotalDineroEntrado = (respuesta.TotalDesposited - respuesta.TotalDispensed) / 100
                mTransaccionCantidadNoPagada = respuesta.TotalNotDispensed / 100

                If mTotalDineroEntrado < TotalDeseado Then
                    zLanzarAvisoCajon(String.Format("El valor desde Prosegur Pay ({0:0.00}€) es inferior al valor deseado ({1:0.00}€)", mTotalDineroEntrado, TotalDeseado))
                End If

                zLanzarHayEntradaDinero(mTotalDineroEntrado)
            Else
                'HAY ERROR
                sMensajeErrorActivo = respuesta.DescError

                If String.IsNullOrWhiteSpace(sMensajeErrorActivo) Then
                    sMensajeErrorActivo = "ERROR"
                End If

                mTotalDineroEntrado = 0
                mTransaccionCantidadNoPagada = 0

                ' On failure listeners get an entry of 0 and an external finish signalled with
                ' False.
                zLanzarHayEntradaDinero(0)
                zLanzarProcesoFinalizarExterno(False)

            End If

        Catch ex As Exception
            ' An exception raises no events; only its message is returned.
            sMensajeErrorActivo = ex.Message

        End Try

        Return sMensajeErrorActivo

    End Function

    Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String
        Dim sRet As String = ""

        ' Cancels at most once per transaction.
        If HeCancelado AndAlso Not mOperacionCancelada Then
            mOperacionCancelada = True
            sRet = OperationCancel(sIDtransaccion)

        End If

        ' While money is still owed the caller is told the operation was not cancelled.
        If mTransaccionCantidadNoPagada > 0 Then
            HeCancelado = False
        End If

        Return sRet
    End Function
    ''' <summary>
    ''' Reports 0 while the device is inactive.
    ''' </summary>
    Public Overrides Function TotalDineroEntrado() As Decimal
        If mActivo = False Then Return 0

        Return mTotalDineroEntrado
    End Function
    Public Overrides Function CantidadNoPagada() As Decimal
        If mActivo = False Then Return 0

        Return mTransaccionCantidadNoPagada
    End Function

    ''' <summary>
    ''' Only an inactive device produces a message; the stored payment and activation errors are not
    ''' returned here.
    ''' </summary>
    Public Overrides Function DameErrorCobro(tipo As HAL_CajonAutomatico.EstadoProcesoCobro) As String
        If mActivo = False Then
            Return Traducs.Traducs.Traduc(4010)
        Else
            Return ""
        End If
    End Function

    Public Overrides Function DameErrorPago() As String
        If mActivo = False Then
            Return Traducs.Traducs.Traduc(4010)
        Else
            Return ""
        End If
    End Function

    Public Overrides Function DameAvisos() As String
        If mActivo = False Then
            Return Traducs.Traducs.Traduc(4010)
        Else
            ' The buffer is returned as is and is not emptied here.
            Return sMensajesAviso
        End If
    End Function

    Public Overrides ReadOnly Property EsProsegur As Boolean
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Nothing is released, so a failed construction leaves the client object in place.
    ''' </summary>
    Protected Overrides Sub LiberarRecursos()

    End Sub


End Class
