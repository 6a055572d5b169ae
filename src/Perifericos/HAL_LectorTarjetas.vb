' Wraps a magnetic stripe reader so that card swipes are typed into the focused window as
' keystrokes. Callers get a reader from HAL_SelectorLectorTarjetas, which caches one POS for .NET
' wrapper per identifier and otherwise returns a base object whose activation does nothing.
' Setting Activado stores the flag and calls ActivarInterno, which the POS for .NET subclass uses
' to clear pending input and switch data events on or off. Each swipe then raises DataEvent, whose
' handler sends the track text and re-arms the reader by setting Activado again.
Imports System.Windows.Forms

''' <summary>
''' Base reader with no device behind it: setting Activado only records the flag, so callers can use
''' it whether or not hardware exists.
''' </summary>
Public Class HAL_LectorTarjetas

  Protected mActivado As Boolean

  Public Property Activado() As Boolean
    Get
      Return mActivado
    End Get
    Set(ByVal b As Boolean)
      mActivado = b
      ActivarInterno(b)
    End Set
  End Property

  ''' <summary>
  ''' Hook run after the flag is stored. It is empty here, which makes the base class a reader that
  ''' does nothing.
  ''' </summary>
  Protected Overridable Sub ActivarInterno(ByVal b As Boolean)

  End Sub
End Class

Public Class HAL_LectorTarjetasPosForNet
    Inherits HAL_LectorTarjetas

  ''' <summary>
  ''' Declared WithEvents so that the DataEvent and ErrorEvent handlers below are wired to whichever
  ''' Msr the constructor receives.
  ''' </summary>
  Private WithEvents mLectorTarjetas As Microsoft.PointOfService.Msr
    Private mDispositivoInicializado As Boolean

    Public Sub New(ByVal xLectorTarjetas As Microsoft.PointOfService.Msr)
        mLectorTarjetas = xLectorTarjetas

        'Abrimos y habilitamos el dispositivo:
        Try
            ' A failed Open is only logged as information. The claim and enable below still run,
            ' and the device stays uninitialised only if they fail.
            mLectorTarjetas.Open()
        Catch ex As Exception
            zLogPerifericos.Add("LECTOR TARJETAS OPOS: INFO INICIALIZANDO EL DISPOSITIVO: " & ex.Message)
        End Try
        Try
            If Not mLectorTarjetas.Claimed Then
                ' Claim waits up to 3000 ms for exclusive access to the device.
                mLectorTarjetas.Claim(3000)
            End If
            mLectorTarjetas.DeviceEnabled = True
            ' Only set once claim and enable both succeed. Until then ActivarInterno retries them on activation.
            mDispositivoInicializado = True
        Catch ex As Exception
            zLogPerifericos.Add("LECTOR TARJETAS OPOS: ERROR INICIALIZANDO EL DISPOSITIVO: " & ex.Message)
        End Try
    End Sub

  Protected Overrides Sub ActivarInterno(ByVal b As Boolean)
    ' Initialisation is retried only when turning the reader on. Turning off an uninitialised
    ' device does nothing.
    If b AndAlso Not mDispositivoInicializado Then ReintentarInicializacion()
    If mDispositivoInicializado Then
        Try
            ' ClearInput drops any swipe queued before this change, so stale data isn't delivered
            ' once events are enabled.
            mLectorTarjetas.ClearInput()
            mLectorTarjetas.DataEventEnabled = b
        Catch ex As Exception
            zLogPerifericos.Add("LECTOR TARJETAS OPOS: ERROR ACTIVANDO/DESACTIVANDO EL DISPOSITIVO: " & ex.Message)
        End Try
    End If
  End Sub

  Private Sub mLectorTarjetas_DataEvent(ByVal sender As Object, ByVal e As Microsoft.PointOfService.DataEventArgs) Handles mLectorTarjetas.DataEvent
    Dim szTextoTarjeta As String

    ' Swipes that arrive while the reader is deactivated are ignored, and the reader is not
    ' re-armed.
    If mActivado Then
      szTextoTarjeta = ""
      Dim ab() As Byte = mLectorTarjetas.Track1Data
      ' Each Track1Data byte becomes one character. An empty array has upper bound -1, so only the
      ' CRLF is sent.
      For x As Integer = 0 To ab.GetUpperBound(0)
        szTextoTarjeta = szTextoTarjeta & EscaparSendKeys(Chr(ab(x)))
      Next

      Try
        SendKeys.Flush()
        SendKeys.SendWait(szTextoTarjeta & vbCrLf)
        SendKeys.Flush()
      Catch ex As Exception
        zLogPerifericos.Add("LECTOR TARJETAS OPOS: ERROR ENVIANDO AL TECLADO")
      End Try

      ' Under UnifiedPOS rules, DataEventEnabled turns false once a data event is delivered.
      ' Setting Activado again clears input and re-enables events for the next swipe.
      Activado = True
    End If

  End Sub

    ''' <summary>
    ''' SendKeys reads these characters as modifiers or groups. Wrapping them in braces sends them
    ''' literally, so '+' becomes '{+}' while 'A' passes unchanged.
    ''' </summary>
    Private Shared Function EscaparSendKeys(ByVal c As Char) As String
        If "+^%~(){}[]".IndexOf(c) >= 0 Then Return "{" & c & "}"
        Return c
    End Function

    Private Sub ReintentarInicializacion()
        Try
            ' Open is called only on a closed control, so a retry after a successful Open goes
            ' straight to Claim.
            If mLectorTarjetas.State = Microsoft.PointOfService.ControlState.Closed Then
                mLectorTarjetas.Open()
            End If
            If Not mLectorTarjetas.Claimed Then
                mLectorTarjetas.Claim(3000)
            End If
            mLectorTarjetas.DeviceEnabled = True
            mDispositivoInicializado = True
        Catch ex As Exception
            zLogPerifericos.Add("LECTOR TARJETAS OPOS: ERROR INICIALIZANDO EL DISPOSITIVO: " & ex.Message)
        End Try
    End Sub

    Private Sub mLectorTarjetas_ErrorEvent(sender As Object, e As Microsoft.PointOfService.DeviceErrorEventArgs) Handles mLectorTarjetas.ErrorEvent
        zLogPerifericos.Add("LECTOR TARJETAS OPOS: ERROR " & CStr(e.ErrorCode))
    End Sub

End Class

Public Class HAL_SelectorLectorTarjetas
  ''' <summary>
  ''' Holds one wrapper per identifier, shared by all callers, so a device is opened and claimed
  ''' once.
  ''' </summary>
  Private Shared mDiccionarioPosForNet As New Dictionary(Of String, HAL_LectorTarjetasPosForNet)

  Public Shared Function DameLectorTarjetas(ByVal LectorTarjetasActivo As Boolean, ByVal DrLectorTarjetas As DataRow) As HAL_LectorTarjetas
    ' Falls back to the base reader, which does nothing, when the reader is off, no row is given
    ' or no device is found.
    If LectorTarjetasActivo AndAlso DrLectorTarjetas IsNot Nothing Then
      Dim Lector As HAL_LectorTarjetasPosForNet = DameLectorTarjetasPosForNet(DrLectorTarjetas)
      If Lector IsNot Nothing Then
        Return Lector
      End If
    End If

    Return New HAL_LectorTarjetas
  End Function

  Public Shared Function DameLectorTarjetasPosForNet(ByVal drLectorTarjetas As DataRow) As HAL_LectorTarjetasPosForNet
    'Devuelve el LectorTarjetas con identificador Identificador o el primer lector disponible.
    'Si no hay ningun lector, utiliza un objeto PosForNet, lo inicializa y devuelve un objeto HAL_LectorTarjetasPosForNet

    Dim Identificador As String = PosForNet.Identificador(drLectorTarjetas)

    If mDiccionarioPosForNet Is Nothing Then mDiccionarioPosForNet = New Dictionary(Of String, HAL_LectorTarjetasPosForNet)

    ' The lock keeps lookup and creation together, so two threads can't build two wrappers for the
    ' same device.
    SyncLock mDiccionarioPosForNet

      'Si el identificador es vacio, actuamos como en el comportamiento antiguo
      If Identificador = "" AndAlso mDiccionarioPosForNet.Count > 0 Then
        ' With no identifier, the first cached wrapper in the dictionary's enumeration order is
        ' returned.
        For Each p As HAL_LectorTarjetasPosForNet In mDiccionarioPosForNet.Values
          Return p
        Next
      End If

      'Antes de crear un nuevo LectorTarjetas, comprobamos si ya hemos creado alguno con ese identificador
      If mDiccionarioPosForNet.ContainsKey(Identificador) Then
        ' El lector con este identificador ya esta declarado, lo devolvemos
        Return mDiccionarioPosForNet(Identificador)
      End If
      ' Identificador is passed ByRef. When it is empty, BuscarDispositivo writes back the found
      ' device's name, so the wrapper is cached under that name and later calls with an empty
      ' identifier reuse it.
      Dim msr As Microsoft.PointOfService.PosCommon = PosForNet.BuscarDispositivo(PosForNet.TipoDispositivo.LectorTarjetas, Identificador)
      ' Nothing is cached on a miss, so the next call searches again.
      If msr Is Nothing Then Return Nothing

      Dim LectorTarjetas As New HAL_LectorTarjetasPosForNet(CType(msr, Microsoft.PointOfService.Msr))
      mDiccionarioPosForNet.Add(Identificador, LectorTarjetas)
      Return LectorTarjetas
    End SyncLock
  End Function

End Class
