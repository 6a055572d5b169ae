' Drives a scale through an external display program and its nordedor.Display object. The
' constructor starts that program if no process with its name is running, opens the connection and
' marks this instance as the active PC scale. Every scale operation goes through the shared
' mydisplay field, so each one needs zIpesa_Inicializar to have succeeded, and LiberarRecursos
' clears the field. A sale sends a PLU with scaled price and tare, waits mTiempoDisplay ms, then
' registers a transaction when the price is nonzero or only reads the weight, copying fields of
' the semicolon-separated reply back to the caller.
Imports nordedor.Display
Imports Traducs.Traducs

Public Class HAL_BalanzaIpesa
  Inherits HAL_Balanza

  Public WithEvents mydisplay As nordedor.Display
  ''' <summary>
  ''' Path of the display executable, read from Ruta_Ipesa.
  ''' </summary>
  Private mPathIpesaExe As String = ""
  ''' <summary>
  ''' Process name used to detect a running display; the default is kept when the path is empty or
  ''' has no backslash.
  ''' </summary>
  Private mIpesaExe As String = "IpesaDisplay"
  ''' <summary>
  ''' Pause in milliseconds after sending a PLU before the reply is requested; clamped to 0–10000 in
  ''' the constructor.
  ''' </summary>
  Private mTiempoDisplay As Integer = 200
  Private mRutaDocumento As String = ""

  ''' <summary>
  ''' Only rows whose Tipo_Balanza_Enlazada column exists and equals 4 are configured; any other row
  ''' leaves the scale inactive and with no associated display.
  ''' </summary>
  Public Sub New(drBalanza As DataRow)
    If drBalanza IsNot Nothing AndAlso drBalanza.Table.Columns.Contains("Tipo_Balanza_Enlazada") AndAlso CInt(drBalanza("Tipo_Balanza_Enlazada")) = 4 Then
      mPathIpesaExe = drBalanza("Ruta_Ipesa").ToString.Trim

      Select Case mPathIpesaExe
        Case ""
        Case Else
          ' The process name is the last path segment without its extension, e.g.
          ' "D:\Apps\Disp.exe" gives "Disp", the form GetProcessesByName expects.
          If mPathIpesaExe.LastIndexOf("\"c) >= 0 Then
            mIpesaExe = mPathIpesaExe.Substring(mPathIpesaExe.LastIndexOf("\"c) + 1)
            If mIpesaExe.LastIndexOf("."c) >= 0 Then mIpesaExe = mIpesaExe.Substring(0, mIpesaExe.LastIndexOf("."c))
          End If
      End Select

      mTiempoDisplay = drBalanza("Tiempo_Espera_Display")
      ' For example 25000 becomes 10000 and -5 becomes 0.
      mTiempoDisplay = Math.Max(0, Math.Min(mTiempoDisplay, 10000))
      mErrorInicializacion = ""

      ' A running instance is reused rather than launched again; a missing file or a failed start
      ' leaves mErrorInicializacion set and the scale inactive.
      If DisplayEjecutandose() = False Then
        If My.Computer.FileSystem.FileExists(mPathIpesaExe) = False Then
          Log($"No existe el fichero {mPathIpesaExe}", True)
          mErrorInicializacion = Traduc(13892) & mIpesaExe & ".exe"
          Exit Sub
        Else
          Log($"Ejecutando {mIpesaExe}.exe", True)
        End If

        Dim xProceso As New Process
        xProceso.StartInfo.FileName = mPathIpesaExe
        xProceso.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        xProceso.StartInfo.UseShellExecute = True
        If xProceso.Start = False Then
          Log($"Error al ejecutar {mIpesaExe}.exe", True)
          mErrorInicializacion = Traduc(21408)
          Exit Sub
        End If
      End If

      Try
        ' On a False result the constructor returns before AvisoPeso1kg and DisplayAsociado are
        ' set, whereas an exception is reported in a message box and construction continues.
        If zIpesa_Inicializar(mErrorInicializacion) = False Then Exit Sub
        ' These flags and the object reference mark this instance as the active PC scale.
        mBalanzaActiva = True
        mSoyBalanzaPC = True
        mTipoBalanzaPC = TipoBalanzaPC.Ipesa
        mObjetoBalanzaPC = Me
      Catch ex As Exception
        Log($"ERROR AL INICIALIZAR LA BALANZA: {ex.Message}", True)
        mErrorInicializacion = String.Format(Traduc(21409), ex.Message) : MessageBox.Show(mErrorInicializacion, Traduc(5086), MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try

      AvisoPeso1kg = CBool(drBalanza("AvisarPeso1kg"))

      DisplayAsociado = New HAL_Display_Ipesa(drBalanza, Me)
    End If
  End Sub

  ' IMPLEMENTACION DE LAS FUNCION LIBERARRECURSOS
  Protected Overrides Sub LiberarRecursos()
    ' Shuts the scale down and drops mydisplay.
    zIpesa_Finalizar()
  End Sub

  Public Overrides Sub OcultarDisplay()
    Log("Ocultar Display")
    If mydisplay IsNot Nothing Then mydisplay.Hide()
  End Sub

  Public Overrides Sub MostrarDisplay()
    Log("Mostrar Display")
    If mydisplay IsNot Nothing Then mydisplay.Show()
  End Sub

  Public Overrides Sub PosicionDisplay(Left As Integer, Top As Integer)
    zIpesa_DisplayVendedorPosicion(Left, Top)
  End Sub

  Public Overrides Function BalanzaPC_InicializarDisplayBalanza() As Boolean
    Return True
  End Function

  Public Overrides Sub BalanzaPC_TararDesdePlato()
    Log("Tarar desde plato")
    ' Sends the same Key_T as BalanzaPC_BorrarTara.
    mydisplay.Key_T()
    Log("Key_T")
  End Sub

  Public Overrides Sub BalanzaPC_TaraNumerica(ByRef Tara As Decimal)
    ' Tara is ByRef, so the caller also receives the scaled value; 0.25 is sent as 250.
    Tara *= 1000
    Log("Set_Tara_Manual (numérica) {0}", Tara)
    mydisplay.Set_Tara_Manual(Convert.ToDouble(Tara))
  End Sub

  Public Overrides Sub BalanzaPC_FijarTara()
    Log("Fijar tara - Key_FIXT")
    mydisplay.Key_FIXT()
  End Sub

  Public Overrides Sub BalanzaPC_BorrarTara()
    Log("Borrar Tara - Key_T")
    mydisplay.Key_T()
  End Sub

  Public Overrides Sub BalanzaPC_PesoCero()
    Log("Peso Cero - Key_ZERO")
    mydisplay.Key_ZERO()
  End Sub

  Protected Overrides Function BalanzaPC_Pesar(NumEmpleado As Decimal, Descripcion As String,
                                               Precio As Decimal, ByRef Peso As Decimal, ByRef Tara As Decimal, ByRef TaraPrefijada As Boolean,
                                               ByRef Importe As Decimal) As Boolean
    ' Nothing is passed for the transaction number, so the number generated while registering is
    ' not returned here; it is still kept in mIdentificadorPesaje.
    Return zIpesa_Pesar(NumEmpleado, Descripcion, Precio, Tara, Peso, Importe, Nothing)
  End Function

  Protected Overrides Function BalanzaPC_Unitario(NumEmpleado As Decimal, DescripcionPlu As String, PrecioPlu As Decimal, UnidadesPlu As Integer,
                                                  ByRef Unidades As Decimal, ByRef Importe As Decimal) As Boolean
    ' Units go through a local Decimal because the helper takes a ByRef Decimal, and the value the
    ' reply sets is copied back to Unidades.
    Dim dUnidades As Decimal = UnidadesPlu
    Dim bRes As Boolean = zIpesa_Unitario(NumEmpleado, DescripcionPlu, PrecioPlu, dUnidades, Importe, Nothing)
    Unidades = dUnidades
    Return bRes
  End Function

  Public Overrides Sub BalanzaPC_Desbloquear(InicializarDisplay As Boolean)
    Return
  End Sub

  Public Overrides Sub FinalizarDocumento(NumEmpleado As Decimal, NumImpresora As Integer)
    zIpesa_FinalizarDocumento(NumEmpleado, NumImpresora)
  End Sub

  Public Overrides Function BalanzaPC_DameCajonAsociado(drImpresora As DataRow) As HAL_CajonBase
    Return New HAL_CajonIpesa(drImpresora, Me)
  End Function

  Public Sub AbrirCajon()
    Log("Abrir Cajón")
    mydisplay.Abre_Gaveta()
  End Sub

  Public Sub MensajeDisplayTotal(ConceptoTotal As String, Total As Decimal)
    zIpesa_MensajeDisplay(ConceptoTotal, 0, Total)
  End Sub

  Private Function zIpesa_Inicializar(ByRef CadError As String) As Boolean
    Dim iRes As Integer
    mydisplay = New nordedor.Display
    Log("Set_Start", True)
    iRes = mydisplay.Set_Start()
    ' Set_Start returning 0 counts as a failed connection; any other value shows the display form.
    If iRes = Nothing Then
      Log("ERROR EN Set_Start AL INICIALIZAR LA CONEXIÓN CON LA BALANZA", True)
      CadError = Traduc(21410)
      Return False
    Else
      mydisplay.Show()
      Return True
    End If
  End Function

  Private Sub zIpesa_Finalizar()
    If mydisplay IsNot Nothing Then
      Log("ShutdownScale")
      If mydisplay IsNot Nothing Then mydisplay.ShutdownScale()
      ' Cleared so OcultarDisplay and MostrarDisplay do nothing after shutdown.
      mydisplay = Nothing
    End If
  End Sub

  Private Function zIpesa_Pesar(NumEmpleado As Integer, Descripcion As String, Precio As Decimal,
                                ByRef Tara As Decimal, ByRef Peso As Decimal, ByRef Importe As Decimal, ByRef NumTransac As Integer) As Boolean
    ' Price 1.25 is sent as 125 and tare 0.05 as 50; both are ByRef, so the scaled values also
    ' reach the reply handler.
    Precio *= 100
    Tara *= 1000
    Log("Set_PLU PESADO - Desc {0} - Precio {1} - Tara {2}", Descripcion, Precio, Tara)
    mydisplay.Set_PLU(Descripcion, Convert.ToDouble(Precio), Convert.ToDouble(Tara), 1, "")
    ' Gives the display time to take the PLU before the reply is requested.
    System.Threading.Thread.Sleep(mTiempoDisplay)
    Return zIpesa_ObtenerRespuestaYRegistrar(NumEmpleado, Peso, Precio, Importe, Tara, NumTransac)
  End Function

  Private Function zIpesa_Unitario(NumEmpleado As Integer, Descripcion As String, Precio As Decimal,
                                   ByRef Unidades As Decimal, ByRef Importe As Decimal, ByRef NumTransac As Integer) As Boolean
    Precio *= 100
    Log("Set_PLU UNITARIO - Desc {0} - Precio {1}", Descripcion, Precio)
    ' Unit sales send no tare and 0 where weighed sales send 1.
    mydisplay.Set_PLU(Descripcion, Convert.ToDouble(Precio), 0, 0, "")
    System.Threading.Thread.Sleep(mTiempoDisplay)
    Log("Set_quantity {0}", Unidades.ToString("#.###"))
    ' "#.###" keeps up to three decimals and drops trailing zeros: 2 becomes "2", 1.5 becomes
    ' "1.5", and 0 becomes an empty string.
    mydisplay.Set_quantity(Unidades.ToString("#.###"))
    Return zIpesa_ObtenerRespuestaYRegistrar(NumEmpleado, Unidades, Precio, Importe, 0, NumTransac)
  End Function

  Private Function zIpesa_ObtenerRespuestaYRegistrar(NumEmpleado As Integer, ByRef UdsPeso As Decimal,
                                                     ByRef Precio As Decimal, ByRef Importe As Decimal, ByRef Tara As Decimal, ByRef NumTransac As Integer) As Boolean
    ' A nonzero price registers a transaction and reads the totals from the reply; a zero price
    ' only reads weight and tare, with the amount forced to 0.
    If Precio <> 0 Then
      Return zIpesa_ObtenerRespuestaRegistrando(NumEmpleado, UdsPeso, Precio, Importe, Tara, NumTransac)
    Else
      Importe = 0
      Return zIpesa_ObtenerRespuestaSinRegistrar(UdsPeso, Tara, NumTransac)
    End If
  End Function

  Private Function zIpesa_ObtenerRespuestaRegistrando(NumEmpleado As Integer, ByRef UdsPeso As Decimal,
                                                      ByRef Precio As Decimal, ByRef Importe As Decimal, ByRef Tara As Decimal, ByRef NumTransac As Integer) As Boolean
    Try
      ' Counts tenths of a second since 1 January of the current year: 3600 s after it at 450 ms
      ' gives 36000 + 4 = 36004; a full year stays near 316 million, within Integer range.
      NumTransac = CInt(DateDiff(DateInterval.Second, New Date(Today.Year, 1, 1), Now))
      NumTransac = NumTransac * 10 + Now.Millisecond \ 100
    Catch ex As Exception
      Dim xRdm As New Random
      ' If that calculation throws, a random non-negative number is used instead.
      NumTransac = xRdm.Next
    End Try

    Dim sRes As String = mydisplay.VRegister(NumEmpleado, NumTransac.ToString, 0, "", 0, $"Empleado {NumEmpleado}")
    Log("VRegister - NumTransac {0} - Respuesta {1}", NumTransac.ToString, sRes)

    'Mirar los valores de sRes
    If sRes.Contains(";") Then
      ' A reply with semicolons is the registered result; fields 3 to 6 carry units or weight,
      ' price, amount and tare, and each one is copied only if the reply is long enough to hold
      ' it.
      Dim Vals() As String = sRes.Split(";")
      If Vals.Length > 3 Then HAL_Balanza.TryParseBdp(Vals(3), UdsPeso)
      If Vals.Length > 4 Then HAL_Balanza.TryParseBdp(Vals(4), Precio)
      If Vals.Length > 5 Then HAL_Balanza.TryParseBdp(Vals(5), Importe)
      If Vals.Length > 6 Then HAL_Balanza.TryParseBdp(Vals(6), Tara)
    Else
      Dim strMsg As String
      ' Without semicolons the reply is an error code; each known code has its own translated text
      ' and any other value a generic one, and the raw code is shown alongside it.
      Select Case sRes
        Case "0"
          strMsg = Traduc(21512)
        Case "-1"
          strMsg = Traduc(21513)
        Case "-2"
          strMsg = Traduc(21514)
        Case "-3"
          strMsg = Traduc(21515)
        Case "-4"
          strMsg = Traduc(21516)
        Case "-5"
          strMsg = Traduc(19381)
        Case "-7"
          strMsg = Traduc(21517)
        Case "-8"
          strMsg = Traduc(21518)
        Case Else
          strMsg = Traduc(21519)
      End Select

      LanzarMensaje(Traduc(3866) + vbCrLf + vbCrLf + sRes + " " + strMsg)
      Return False
    End If

    ' The transaction number becomes the identifier of this weighing.
    mIdentificadorPesaje = NumTransac.ToString
    Return True
  End Function

  Private Function zIpesa_ObtenerRespuestaSinRegistrar(ByRef UdsPeso As Decimal, ByRef Tara As Decimal, ByRef NumTransac As Integer) As Boolean
    NumTransac = 0
    Dim sRes As String = TryCast(mydisplay.Get_Peso_Full(), String)
    If sRes Is Nothing Then
      LanzarMensaje(Traduc(21520))
      Log("Get_Peso_Full - sResp Nothing")
      Return False
    End If
    Log("Get_Peso_Full - Respuesta {0}", sRes)
    ' Split always yields at least one element, so field 0 is always checked: 1 means a valid
    ' reading, while 0, any other number or a non-numeric value shows a message and returns False.
    Dim RespuestaSplit() As String = sRes.Split(";")
    If RespuestaSplit.Length > 0 Then
      Try
        Select Case CInt(RespuestaSplit(0))
          Case 0
            LanzarMensaje(Traduc(3866) + vbCrLf + vbCrLf + sRes + " " + Traduc(19381))
            Return False
          Case 1
            'Continuar
          Case Else
            LanzarMensaje(Traduc(21520))
            Return False
        End Select
      Catch ex As Exception
        LanzarMensaje(Traduc(21520))
        Return False
      End Try
    End If

    ' Weight is field 1 and tare field 3; field 2 is not read.
    If RespuestaSplit.Length > 1 Then HAL_Balanza.TryParseBdp(RespuestaSplit(1), UdsPeso)
    If RespuestaSplit.Length > 3 Then HAL_Balanza.TryParseBdp(RespuestaSplit(3), Tara)

    ' Cleared because no transaction was registered.
    mIdentificadorPesaje = ""
    Return True
  End Function

  Private Sub zIpesa_FinalizarDocumento(NumEmpleado As Integer, NumImpresora As Integer)
    'No se hace nada
  End Sub

  Private Sub zIpesa_MensajeDisplay(msg As String, numuds As Integer, total As Decimal)
    Log("Mensaje Display msg {0} uds {1} tot {2}", msg, numuds, total)
    ' Used by MensajeDisplayTotal, which always passes 0 units.
    mydisplay.Set_Message(msg, numuds, Convert.ToDouble(total))
  End Sub

  Private Sub zIpesa_DisplayVendedorPosicion(Left As Integer, Top As Integer)
    Log("Posición Display Vendedor left {0} top {1}", Left, Top)
    mydisplay.Set_Top(Top)
    mydisplay.Set_Left(Left)
  End Sub

  Private Sub zIpesa_DisplayClientePosicion(Left As Integer, Top As Integer)
    Log("Posición Display Cliente left {0} top {1}", Left, Top)
    ' Both coordinates are offset by 10000, unlike zIpesa_DisplayVendedorPosicion, which passes
    ' them unchanged.
    mydisplay.Set_Top(10000 + Top)
    mydisplay.Set_Left(10000 + Left)
  End Sub

  Private Function DisplayEjecutandose() As Boolean
    ' Any process with the derived name counts as running; the loop returns on the first match.
    Dim xLista() As Process = System.Diagnostics.Process.GetProcessesByName(mIpesaExe)
    For Each xProc As Process In xLista
      Log("{0} ya se está ejecutando", mIpesaExe)
      Return True
    Next

    Log("{0} no se está ejecutando", mIpesaExe)
    Return False
  End Function

End Class
