''' <summary>
''' Drives a CashGuardCAPI_BDP cash device behind the HAL_CajonAutomatico interface. The constructor
''' creates the device, initialises it on the configured port and enables it, and sets mActivo to
''' True only when both steps report no error. A collection runs EntradaDineroIniciar, then status
''' events that report the inserted amount, then EntradaDineroFinalizar, which settles with the
''' device and stores the totals that TotalDineroEntrado and CantidadNoPagada read. mEstadoAdmision
''' links these steps, and most other members forward to the device after an active check.
''' </summary>
Public Class HAL_CajonCashGuardCAPI : Inherits HAL_CajonAutomatico

   ''' <summary>
   ''' Declared WithEvents so the Handles clauses below receive device events. It is Nothing when
   ''' creation or initialisation threw, which the guards in later members test.
   ''' </summary>
   Protected WithEvents mCajonAutomatico As CashGuardCAPI_BDP

   Dim Puerto As Integer

   ''' <summary>
   ''' Holds the inserted amount from the latest status event that reported a new amount, in the device's integer units.
   ''' EntradaDineroFinalizar reads it as the amount inserted.
   ''' </summary>
   Dim mEventoDineroEntrado As Integer

   ''' <summary>
   ''' Goes from Cerrada to Admitiendo in EntradaDineroIniciar, then to Procesando and back to
   ''' Cerrada in EntradaDineroFinalizar. Only Admitiendo lets status events raise notifications and
   ''' lets a finalise call reach the device, so a repeated finalise returns an empty string.
   ''' </summary>
   Dim mEstadoAdmision As TipoEstadoAdmision
   Private Enum TipoEstadoAdmision
      Cerrada
      Admitiendo
      Procesando
   End Enum
   ''' <summary>
   ''' Settled amounts in device integer units. They are zeroed by EntradaDineroIniciar and
   ''' otherwise written only in EntradaDineroFinalizar's Finally.
   ''' </summary>
   Dim mTransaccionTotalDineroEntrado As Integer
   Dim mTransaccionCantidadNoPagada As Integer
   ''' <summary>
   ''' Capability flags are set before any hardware call, so they hold even if creation fails. A
   ''' thrown exception sets mActivo to False and puts a translated message plus the exception text
   ''' in ErrorCreacionDispositivo.
   ''' </summary>
   Sub New(ByVal nDecimales As Integer, ByVal drCajonAutomatico As DataRow, ByVal DrMonedas() As DataRow)
      MyBase.New(nDecimales, drCajonAutomatico)

      mNecesitaLiberarseEnMenuGeneral = True

      mAdmiteContabilidad = False

      mAdmiteRecaudacion = False

      mAdmitePagoDesglosado = False

      mAdmiteCambioDirecto = True

      mModoRecaudacion = ClsConjuntoDinero.ModoRecaudacion.NoImplementado

      mAdmiteBackOffice = True

      Try
         mCajonAutomatico = New CashGuardCAPI_BDP()
      Catch ex As Exception
         mActivo = False
         mCajonAutomatico = Nothing
         ErrorCreacionDispositivo = Traducs.Traducs.Traduc(13897) & " " & ex.Message
         Exit Sub
      End Try


      FormEspera.MostrarMensaje(Traducs.Traducs.Traduc(4072))

      Try
         ' The column value converts implicitly to Integer, so a DBNull or non-numeric value
         ' throws into the Catch below.
         Puerto = drCajonAutomatico.Item("CashGuardPort")
         ' Failure is reported as a non-empty string, so enabling is tried only after a clean init
         ' and the first error text is kept.
         ErrorCreacionDispositivo = mCajonAutomatico.CG_Init(Puerto)
         If ErrorCreacionDispositivo = "" Then
            ErrorCreacionDispositivo = Habilitar(True)
         End If
         If ErrorCreacionDispositivo = "" Then
            mActivo = True
         End If
      Catch ex As Exception
         mActivo = False
         mCajonAutomatico = Nothing
         ErrorCreacionDispositivo = Traducs.Traducs.Traduc(13897) & " " & ex.Message
      End Try

      FormEspera.Ocultar()

   End Sub


   ''' <summary>
   ''' Only a change from the last recorded amount counts. With events 0, 500, 500, 800 while
   ''' admitting, notifications go out for 500 and 800. The amount is recorded in every state and is
   ''' not reset by EntradaDineroIniciar.
   ''' </summary>
   Private Sub mCajonAutomatico_EventoStatus(amount As Integer, [status] As CashGuardCAPI_BDP.CG_STATUS, mode As CashGuardCAPI_BDP.CG_MODE) Handles mCajonAutomatico.EventoStatus
      If amount <> mEventoDineroEntrado Then
         mEventoDineroEntrado = amount
         If mEstadoAdmision = TipoEstadoAdmision.Admitiendo Then
            If amount > 0 Then
               zLanzarHayEntradaDinero(ConjuntoDinero.IntegerToDecimal(mEventoDineroEntrado))
            End If
         End If
      End If
   End Sub

   Private Sub mCajonAutomatico_EventoError(errorCode As Integer, errorText As String, extInfo As String) Handles mCajonAutomatico.EventoError
   End Sub

   Private Sub mCajonAutomatico_EventoLevelWarning(warningType As Short, denomination As Integer, numberOf As Short, typeString As String, denominationString As String, warningMessage As String, extInfo As String) Handles mCajonAutomatico.EventoLevelWarning
   End Sub

   Private Sub mCajonAutomatico_EventoCashSession(infoType As Short, amount As Integer, extInfo As String) Handles mCajonAutomatico.EventoCashSession
   End Sub

   ''' <summary>
   ''' Always disables the base first and re-enables it only when b is True and the device returned
   ''' no error. With no device, it just disables the base and returns an empty string.
   ''' </summary>
   Public Overrides Function Habilitar(ByVal b As Boolean) As String

      If mCajonAutomatico Is Nothing Then
         MyBase.Habilitar(False)
         Return ""
      End If

      MyBase.Habilitar(False)

      Try
         Dim t As String = mCajonAutomatico.Habilitar(b)
         If t <> "" Then
            Return t
         End If

         If b Then
            MyBase.Habilitar(True)
         End If

      Catch ex As Exception
         Dim Error1 As String = ex.Message
         Return Error1
      End Try
      Return ""
   End Function


   Public Overrides Function TotalDineroEntrado() As Decimal
      If Not mActivo Then
         Return 0
      End If

      Return ConjuntoDinero.IntegerToDecimal(mTransaccionTotalDineroEntrado)
   End Function

   ''' <summary>
   ''' Converts the amount to device units and pays it in one call. CambiosAnyadidos is always 0,
   ''' and an exception becomes its message as the return value.
   ''' </summary>
   Public Overrides Function PagoDirecto(ByVal Cantidad As Decimal, ByRef CambiosAnyadidos As Decimal, ByVal Origen As HAL_CajonAutomatico.OrigenTransaccion) As String

      Dim Error1 As String = ""

      Dim ICantidad As Integer = ConjuntoDinero.DecimalToInteger(Cantidad)

      CambiosAnyadidos = 0

      Try
         Error1 = mCajonAutomatico.Pagar(ICantidad)
      Catch ex As Exception
         Error1 = ex.Message
      End Try

      Return Error1
   End Function

   ''' <summary>
   ''' When inactive, it still calls zInicializaEventoEntradaDinero with 0 before returning message
   ''' 4010. Otherwise it sets Admitiendo and clears the totals before the device starts, and an
   ''' exception closes the admission again.
   ''' </summary>
   Public Overrides Function EntradaDineroIniciar(ByVal TotalDeseado As Decimal, Optional Origen As HAL_CajonAutomatico.OrigenTransaccion = OrigenTransaccion.Cobro, Optional Operador As String = "", Optional Terminal As Decimal = 0) As String
      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         zInicializaEventoEntradaDinero(0)
         Return Traducs.Traducs.Traduc(4010)
      End If

      mEstadoAdmision = TipoEstadoAdmision.Admitiendo
      mTransaccionTotalDineroEntrado = 0
      mTransaccionCantidadNoPagada = 0

      zInicializaEventoEntradaDinero(TotalDeseado)

      Try

         Dim t As String = mCajonAutomatico.CobroIniciar()

         Return t
      Catch ex As Exception
         mEstadoAdmision = TipoEstadoAdmision.Cerrada
         Return Traducs.Traducs.Traduc(4094)
      End Try


   End Function

   Public Overrides Function EntradaDineroFinalizar(Optional ByRef HeCancelado As Boolean = False) As String

      Dim Error1 As String = ""

      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         mEstadoAdmision = TipoEstadoAdmision.Cerrada
         Return Traducs.Traducs.Traduc(4010)
      End If

      If mEstadoAdmision = TipoEstadoAdmision.Admitiendo Then
         mEstadoAdmision = TipoEstadoAdmision.Procesando
      Else
         Return ""
      End If

      ' Both values start from the amount last reported by status events and are passed to the
      ' device together with the amount to charge.
      Dim valorTotal As Integer = mEventoDineroEntrado
      Dim cantidadNoPagada As Integer = mEventoDineroEntrado

      Dim IDestino As Integer = ConjuntoDinero.DecimalToInteger(mEventoTotalDeseado)
      Try

         If Not HeCancelado Then
            ' With a target of 1000 units, inserting 1500 charges 1000 and inserting 700 charges
            ' 700. With no target, everything inserted is charged.
            If IDestino > 0 Then
               If valorTotal >= IDestino Then
                  Error1 = mCajonAutomatico.CobroFinalizar(IDestino, HeCancelado, cantidadNoPagada, valorTotal)
               Else
                  Error1 = mCajonAutomatico.CobroFinalizar(valorTotal, HeCancelado, cantidadNoPagada, valorTotal)
               End If
            Else
               Error1 = mCajonAutomatico.CobroFinalizar(valorTotal, HeCancelado, cantidadNoPagada, valorTotal)
            End If
         Else
            Error1 = mCajonAutomatico.CobroFinalizar(0, True, cantidadNoPagada, valorTotal)
         End If

         ' On a device error, the collection counts as nothing received and the full target as
         ' unpaid.
         If Error1 <> "" Then
            valorTotal = 0
            cantidadNoPagada = ConjuntoDinero.DecimalToInteger(mEventoTotalDeseado)
         End If

         Return Error1

      Catch ex As Exception
         valorTotal = 0
         cantidadNoPagada = ConjuntoDinero.DecimalToInteger(mEventoTotalDeseado)
         Return Traducs.Traducs.Traduc(4094)
      Finally
         mTransaccionTotalDineroEntrado = valorTotal
         mTransaccionCantidadNoPagada = cantidadNoPagada
         mEstadoAdmision = TipoEstadoAdmision.Cerrada
      End Try

   End Function


   Public Overrides Function CantidadNoPagada() As Decimal
      If Not mActivo Then
         Return 0
      End If
      Return ConjuntoDinero.IntegerToDecimal(mTransaccionCantidadNoPagada)
   End Function

   ''' <summary>
   ''' These message getters return message 4010 when the device is inactive or missing, otherwise
   ''' the device's own text.
   ''' </summary>
   Public Overrides Function DameErrorCobro(ByVal tipo As HAL_CajonAutomatico.EstadoProcesoCobro) As String
      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         Return Traducs.Traducs.Traduc(4010)
      End If
      Return mCajonAutomatico.MensajeErrorActivo()
   End Function

   Public Overrides Function DameErrorPago() As String
      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         Return Traducs.Traducs.Traduc(4010)
      End If
      Return mCajonAutomatico.MensajeErrorPago()
   End Function

   Public Overrides Function DameAvisos() As String

      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         Return Traducs.Traducs.Traduc(4010)
      End If
      Return mCajonAutomatico.MensajesAviso()

   End Function


   ''' <summary>
   ''' Marks automatic collection as cancelled before releasing the device, and any exception from
   ''' the release is swallowed here.
   ''' </summary>
   Protected Overrides Sub LiberarRecursos()

      If Not mCajonAutomatico Is Nothing Then
         Try
            mCobroAutomaticoCancelado = True
            mCajonAutomatico.LiberarDispositivo()
         Catch ex As Exception

         End Try
      End If

   End Sub

   ''' <summary>
   ''' Disables the device, runs an external executable whose path is stored in a text file beside
   ''' the program, waits for it to exit and then re-enables the device. The returned tuple is
   ''' always empty values.
   ''' </summary>
   Public Overrides Function BackOffice() As (String, Boolean, Decimal, Decimal)
      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         Return ("", False, 0, 0)
      End If
      Habilitar(False)

      Try

         ' Determina la ruta del archivo que contiene la ruta del programa
         Dim pathArchivo As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath) & "\CashGuardBackoffice.txt"

         ' Inicializa sPath como una cadena vacía
         Dim sPath As String = ""

         ' Verifica si el archivo existe y lee su contenido
         If My.Computer.FileSystem.FileExists(pathArchivo) Then
            sPath = My.Computer.FileSystem.ReadAllText(pathArchivo).Trim()
         End If

         ' Si sPath no está vacío, verifica si el archivo apuntado existe
         If sPath <> "" AndAlso Not My.Computer.FileSystem.FileExists(sPath) Then
            sPath = ""
         End If

         ' Si sPath sigue vacío, solicita al usuario que seleccione la aplicación
         If sPath = "" Then

            Dim openFileDialog As New OpenFileDialog() With {
               .Filter = "Ejecutable|*.exe",
               .FileName = ""
            }

            ' Closing the dialog without choosing leaves FileName empty, so nothing is saved or
            ' started.
            openFileDialog.ShowDialog()

            sPath = openFileDialog.FileName

            ' Si se selecciona un archivo, guarda su ruta en el archivo de texto
            If sPath <> "" Then
               My.Computer.FileSystem.WriteAllText(pathArchivo, sPath, False)
            End If
         End If

         ' Si sPath tiene un valor válido, inicia la aplicación
         If sPath <> "" Then
            Using proceso As New System.Diagnostics.Process()
               proceso.StartInfo.FileName = sPath
               proceso.StartInfo.UseShellExecute = False
               proceso.StartInfo.WindowStyle = ProcessWindowStyle.Normal
               proceso.Start()
               ' Blocks the calling thread until the external program exits, so the device stays
               ' disabled meanwhile.
               proceso.WaitForExit()
            End Using
         End If

      Catch ex As Exception

      End Try
      Habilitar(True)
      Return ("", False, 0, 0)
   End Function

   ''' <summary>
   ''' Reiniciar, ProcesoLimpieza and CambioDirecto share one pattern: message 4010 when inactive,
   ''' otherwise the device call's error string.
   ''' </summary>
   Public Overrides Function Reiniciar() As String
      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         Return Traducs.Traducs.Traduc(4010)
      End If
      Dim Error1 As String = mCajonAutomatico.Reiniciar()
      Return Error1
   End Function

   Public Overrides Function ProcesoLimpieza() As String
      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         Return Traducs.Traducs.Traduc(4010)
      End If
      Dim Error1 As String = mCajonAutomatico.ExpulsarDineroIntroducido()
      Return Error1
   End Function

   Public Overrides Function CambioDirecto() As String
      If Not mActivo OrElse mCajonAutomatico Is Nothing Then
         Return Traducs.Traducs.Traduc(4010)
      End If
      Dim Error1 As String = mCajonAutomatico.CambioDirecto()
      Return Error1
   End Function



End Class
