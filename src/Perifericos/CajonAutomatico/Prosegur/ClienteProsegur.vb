Imports System.Net
Imports System.IO
Imports System.Text
Imports Newtonsoft.Json
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security

Namespace CajonAutomatico.Prosegur
''' <summary>
''' HTTPS JSON client for the local payment middleware. Each public command marks the client busy,
''' raises InicioProcesoTransaccion, delegates to a private Send* method and then clears the flag
''' and raises FinProcesoTransaccion with the result. The Send* methods authenticate lazily, POST
''' one JSON body and map either the reply or the failure into a Models.Respuesta. They catch every
''' exception, so callers get a Respuesta rather than an exception.
''' </summary>
Public Class ClienteProsegur

  ''' <summary>
  ''' Raised before the request is built, so a handler runs on the caller's thread while Ocupado is
  ''' already True.
  ''' </summary>
  Public Event InicioProcesoTransaccion()
  ''' <summary>
  ''' Carries short user-facing progress and error texts. When a cancel runs through Task.Run, this
  ''' event is raised on a thread-pool thread, so handlers that touch UI must marshal back
  ''' themselves.
  ''' </summary>
  Public Event Status(msg As String)
  ''' <summary>
  ''' Receives the same Respuesta object that the public command returns. It fires on success and on
  ''' failure alike, because the Send* methods never throw.
  ''' </summary>
  Public Event FinProcesoTransaccion(resp As Models.Respuesta)
  ''' <summary>
  ''' True only between the start and end events of a charge, payout or refund. Cancel commands
  ''' never change it.
  ''' </summary>
  Public ReadOnly Property Ocupado As Boolean


  ''' <summary>
  ''' Shared across all instances, so one successful login serves every client in the process. An
  ''' empty value makes the next command call SendAuth first. An HTTP 401 from any command resets it
  ''' to empty, which forces a fresh login on the following call.
  ''' </summary>
  Private Shared Token As String = ""
  ''' <summary>
  ''' Also used by AcceptAllCertifications to decide which host may present a certificate with
  ''' policy errors.
  ''' </summary>
  Private ReadOnly ApiIP As String = "localhost" 'IP en la que se encuentra el servicio del middleware de Prosegur
  ''' <summary>
  ''' Kept when the constructor receives 0, a negative value or anything above 65535, for example
  ''' 70000.
  ''' </summary>
  Private ReadOnly ApiPort As Integer = 15601 'Puerto de escucha del servicio del middleware de Prosegur
  Private ReadOnly UserName As String = ""
  Private ReadOnly Password As String = ""
  ''' <summary>
  ''' Read only by Log; when False, nothing is written to the log at all.
  ''' </summary>
  Private ReadOnly LogActivo As Boolean = False
  ''' <summary>
  ''' Ignore null properties when serializing request bodies, and ignore reply fields that the model
  ''' classes do not declare instead of failing.
  ''' </summary>
  Private ReadOnly JsonSettings As JsonSerializerSettings


#Region "CONSTRUCTOR"

  ''' <summary>
  ''' Blank or whitespace customApiIP keeps "localhost", and a port outside 1..65535 keeps the
  ''' default. Credentials are stored as given and are only sent when SendAuth runs.
  ''' </summary>
  Sub New(user As String, pass As String, Optional customApiIP As String = "", Optional customApiPort As Integer = 0, Optional activarLog As Boolean = False)
    UserName = user
    Password = pass
    LogActivo = activarLog
    If Not String.IsNullOrWhiteSpace(customApiIP) Then
      ApiIP = customApiIP
    End If
    If customApiPort > 0 AndAlso customApiPort <= 65535 Then
      ApiPort = customApiPort
    End If
    JsonSettings = New JsonSerializerSettings With {
      .NullValueHandling = NullValueHandling.Ignore,
      .MissingMemberHandling = MissingMemberHandling.Ignore
    }
    ' ServicePointManager is process-wide, so this callback applies to every HttpWebRequest in the
    ' application, not just this client. Each new instance replaces the callback with one bound to
    ' its own ApiIP.
    ServicePointManager.ServerCertificateValidationCallback = New RemoteCertificateValidationCallback(AddressOf AcceptAllCertifications)
  End Sub

#End Region


#Region "COMANDOS PÚBLICOS"

  ''' <summary>
  ''' Ocupado is reset right after SendSale returns. This is reliable only because SendSale catches
  ''' all exceptions and always returns.
  ''' </summary>
  Public Function CobroCajon(importe As Decimal, numDocTeor As String, numTerminal As Integer) As Models.Respuesta
    _Ocupado = True
    RaiseEvent InicioProcesoTransaccion()
    Dim resp = SendSale("CashRecycler", importe, numDocTeor, numTerminal)
    _Ocupado = False
    RaiseEvent FinProcesoTransaccion(resp)
    Return resp
  End Function

  ''' <summary>
  ''' Same flow as CobroCajon; only the device id sent to the middleware differs.
  ''' </summary>
  Public Function CobroPasarela(importe As Decimal, numDocTeor As String, numTerminal As Integer) As Models.Respuesta
    _Ocupado = True
    RaiseEvent InicioProcesoTransaccion()
    Dim resp = SendSale("PaymentTerminal", importe, numDocTeor, numTerminal)
    _Ocupado = False
    RaiseEvent FinProcesoTransaccion(resp)
    Return resp
  End Function

  ''' <summary>
  ''' Synchronous, with no busy flag and no start or end events. The outcome is visible only through
  ''' Status messages.
  ''' </summary>
  Public Sub CancelarCobroCajon(numDocTeor As String, numTerminal As Integer)
    SendCancelSale("CashRecycler", numDocTeor, numTerminal)
  End Sub

  Public Sub CancelarCobroPasarela(numDocTeor As String, numTerminal As Integer)
    SendCancelSale("PaymentTerminal", numDocTeor, numTerminal)
  End Sub

  ''' <summary>
  ''' Pays money out through the recycler. The returned Respuesta holds the dispensed and
  ''' not-dispensed totals.
  ''' </summary>
  Public Function PagoCajon(importe As Decimal, numDocTeor As String, numTerminal As Integer) As Models.Respuesta
    _Ocupado = True
    RaiseEvent InicioProcesoTransaccion()
    Dim resp = SendDispense("CashRecycler", importe, numDocTeor, numTerminal)
    _Ocupado = False
    RaiseEvent FinProcesoTransaccion(resp)
    Return resp
  End Function

  Public Function PagoPasarela(importe As Decimal, numDocTeor As String, numTerminal As Integer) As Models.Respuesta
    _Ocupado = True
    RaiseEvent InicioProcesoTransaccion()
    Dim resp = SendDispense("PaymentTerminal", importe, numDocTeor, numTerminal)
    _Ocupado = False
    RaiseEvent FinProcesoTransaccion(resp)
    Return resp
  End Function

  ''' <summary>
  ''' idDevolver is sent as orderId so the middleware can identify the earlier operation being
  ''' refunded.
  ''' </summary>
  Public Function DevolucionCajon(importe As Decimal, numDocTeor As String, numTerminal As Integer, idDevolver As String) As Models.Respuesta
    _Ocupado = True
    RaiseEvent InicioProcesoTransaccion()
    Dim resp = SendRefund("CashRecycler", importe, numDocTeor, numTerminal, idDevolver)
    _Ocupado = False
    RaiseEvent FinProcesoTransaccion(resp)
    Return resp
  End Function

  Public Function DevolucionPasarela(importe As Decimal, numDocTeor As String, numTerminal As Integer, idDevolver As String) As Models.Respuesta
    _Ocupado = True
    RaiseEvent InicioProcesoTransaccion()
    Dim resp = SendRefund("PaymentTerminal", importe, numDocTeor, numTerminal, idDevolver)
    _Ocupado = False
    RaiseEvent FinProcesoTransaccion(resp)
    Return resp
  End Function

#End Region


#Region "COMANDOS PRIVADOS"

  ''' <summary>
  ''' Logs in and stores the token in the shared Token field. It returns (True, "") on success, or
  ''' (False, message) with text already prefixed "Error en la autenticación:". It never throws
  ''' except from inside its WebException handler.
  ''' </summary>
  Private Function SendAuth() As (succes As Boolean, errLog As String)
    Log(New String("_"c, 32))
    Log("AUTENTICACIÓN")
    RaiseEvent Status("Autenticando...")
    Try
      Dim uriBuilder As New UriBuilder("https", ApiIP, ApiPort, "api/Authentication/login")
      Log(uriBuilder.Uri.ToString)
      Dim postData = JsonConvert.SerializeObject(New Models.Login With {
           .userName = UserName,
           .password = Password
       })
      ' A second serialization with the password replaced, so the real credentials never reach the
      ' log.
      Log(JsonConvert.SerializeObject(New Models.Login With {
           .userName = UserName,
           .password = "****"
       }))
      Dim dataBytes = Encoding.UTF8.GetBytes(postData)
      Dim request As HttpWebRequest = WebRequest.Create(uriBuilder.Uri)
      request.Method = "POST"
      request.ContentType = "application/json"
      request.ContentLength = dataBytes.Length()
      ' Login waits at most 20 seconds; the sale call allows much longer.
      request.Timeout = 20000
      Dim RequestStream = request.GetRequestStream()
      RequestStream.Write(dataBytes, 0, dataBytes.Length)
      RequestStream.Close()
      Dim responseString As String
      ' Using closes both the reader and the response even when ReadToEnd fails. Any failure still
      ' lands in the Catch blocks below.
      Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
        responseString = reader.ReadToEnd()
      End Using
      Dim infoRespuesta = String.Format("Respuesta: {0}", responseString)
      Dim responseObj = JsonConvert.DeserializeObject(Of Models.LoginOkResponse)(responseString, JsonSettings)
      If responseObj IsNot Nothing AndAlso Not String.IsNullOrEmpty(responseObj.token) Then
        ' Masks the token inside the logged reply text. The check for an empty token is needed
        ' because String.Replace throws on an empty search string.
        infoRespuesta = infoRespuesta.Replace(responseObj.token, "****")
      End If
      Log(infoRespuesta)
      ' A 2xx reply without a token counts as failure, and Token is left unchanged (normally still
      ' empty).
      If responseObj Is Nothing OrElse String.IsNullOrEmpty(responseObj.token) Then
        Log("Error en la autenticación: el middleware no ha devuelto ningún token")
        RaiseEvent Status("Error en la autenticación")
        Return (False, String.Format("Error en la autenticación: {0}", "No se ha obtenido ningún token"))
      Else
        Token = responseObj.token
        ' The Authorization header adds "Bearer " itself, so a prefixed token is stripped. For
        ' example, "Bearer abc" becomes "abc" because 7 is the prefix length. Without this the
        ' header would read "Bearer Bearer abc".
        If Token.StartsWith("Bearer ", StringComparison.InvariantCultureIgnoreCase) Then
          Token = Token.Substring(7)
        End If
        Log("Ok! Token obtenido")
        RaiseEvent Status("Autenticación correcta")
        Return (True, "")
      End If
    Catch ex As WebException
      Dim response = CType(ex.Response, HttpWebResponse)
      If response IsNot Nothing Then Log(String.Format("Error HTTP {0} {1}", CInt(response.StatusCode), response.StatusDescription))
      Dim errInfo As String = ""
      If response IsNot Nothing Then
        ' The error body is parsed as a login error. codigoError wins over result when both are
        ' present, and messageError is appended, e.g. "401 Usuario no válido". If the body is
        ' empty or not JSON, this line can throw inside the handler, and the later Catch does not
        ' intercept it.
        Dim responseObj = JsonConvert.DeserializeObject(Of Models.LoginErrorResponse)(New StreamReader(response.GetResponseStream()).ReadToEnd(), JsonSettings)
        Dim c As String = ""
        If responseObj.codigoError IsNot Nothing Then
          c = responseObj.codigoError
        ElseIf responseObj.result IsNot Nothing Then
          c = responseObj.result
        End If
        errInfo = String.Format("{0} {1}", c, responseObj.messageError)
      Else
        ' No HTTP response at all (DNS, refused connection, timeout), so only the exception
        ' message is available.
        errInfo = ex.Message
      End If
      Log(String.Format("Error en la autenticación: {0}", errInfo))
      RaiseEvent Status("Error en la autenticación")
      Return (False, String.Format("Error en la autenticación: {0}", errInfo))
    Catch ex As Exception
      Dim errInfo = ex.Message
      Log(errInfo)
      RaiseEvent Status("Error en la autenticación")
      Return (False, String.Format("Error en la autenticación: {0}", errInfo))
    End Try
  End Function

  ''' <summary>
  ''' Sends a charge to the given device and turns the middleware reply into a Respuesta. When login
  ''' fails, it returns the authentication error without contacting the Sale endpoint.
  ''' </summary>
  Private Function SendSale(deviceId As String, importe As Decimal, numDocTeor As String, numTerminal As Integer) As Models.Respuesta
    Try
      If String.IsNullOrEmpty(Token) Then
        Dim auth = SendAuth()
        If Not auth.succes Then
          Return New Models.Respuesta(auth.errLog)
        End If
      End If
      Log(New String("_"c, 32))
      Select Case deviceId
        Case "CashRecycler"
          Log("COBRO CON CAJÓN")
        Case Else
          Log(String.Format("COBRO CON {0}", deviceId))
      End Select
      RaiseEvent Status("Inciando el cobro...")
      Dim uriBuilder As New UriBuilder("https", ApiIP, ApiPort, "api/MiddlewareCommand/Sale")
      Log(uriBuilder.Uri.ToString)
      Dim postData = JsonConvert.SerializeObject(New Models.Sale With {
          .deviceId = deviceId,
          .operationId = numDocTeor,
          .posId = numTerminal.ToString,
          .amount = Convert.ToInt32(Math.Truncate(importe * 100))
      })
      Log(postData)
      Dim dataBytes = Encoding.UTF8.GetBytes(postData)
      Dim request As HttpWebRequest = WebRequest.Create(uriBuilder.Uri)
      request.Method = "POST"
      request.ContentType = "application/json"
      request.ContentLength = dataBytes.Length()
      request.Headers.Add("Authorization", String.Format("Bearer {0}", Token))
      ' Five minutes, against 20 seconds for the other commands, so the request stays open while
      ' the sale completes on the device.
      request.Timeout = 300000
      Dim RequestStream = request.GetRequestStream()
      RequestStream.Write(dataBytes, 0, dataBytes.Length)
      RequestStream.Close()
      Dim responseString As String
      Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
        responseString = reader.ReadToEnd()
      End Using
      Dim infoRespuesta = String.Format("Respuesta: {0}", responseString)
      Log(infoRespuesta)
      Dim responseObj = JsonConvert.DeserializeObject(Of Models.SaleOkResponse)(responseString, JsonSettings)
      ' The comparison ignores case, so "ok" also counts as success. A reply without result throws
      ' a null reference here and goes through the generic Catch, which schedules a cancel.
      If responseObj.result.ToUpper = "OK" Then
        RaiseEvent Status("Cobro realizado")
        ' The success constructor takes the three totals plus extraData. The totals arrive in
        ' whatever unit the middleware returns and are not divided back from cents here.
        Return New Models.Respuesta(
             CDec(responseObj.totalDispensed),
             CDec(responseObj.totalNotDispensed),
             CDec(responseObj.totalDeposited),
             responseObj.extraData
         )
      Else
        RaiseEvent Status("Error en el cobro")
        ' Failure still carries the totals, so the caller can see partial deposits or payouts. The
        ' description comes from GetErrorDescription, e.g. "[CASH_SHORTAGE] No hay suficiente
        ' efectivo...".
        Return New Models.Respuesta(
             responseObj.result,
             GetErrorDescription(Models.Comandos.Sale, responseObj.result),
             CDec(responseObj.totalDispensed),
             CDec(responseObj.totalNotDispensed),
             CDec(responseObj.totalDeposited)
         )
      End If
    Catch ex As WebException
      Dim response = CType(ex.Response, HttpWebResponse)
      If response IsNot Nothing Then Log(String.Format("Error HTTP {0} {1}", CInt(response.StatusCode), response.StatusDescription))
      Dim errInfo As String = ""
      If response IsNot Nothing Then
        ' Only the token is cleared; this call is not retried, so the caller gets the error and
        ' the next command logs in again.
        If response.StatusCode = HttpStatusCode.Unauthorized Then Token = ""
        Dim responseObj As Models.GenericErrorResponse = Nothing
        ' Body parsing errors are swallowed on purpose so the handler can fall back to ex.Message.
        ' Finally closes the response either way so the connection is released.
        Try
          Using reader As New StreamReader(response.GetResponseStream())
            responseObj = JsonConvert.DeserializeObject(Of Models.GenericErrorResponse)(reader.ReadToEnd(), JsonSettings)
          End Using
        Catch
        Finally
          response.Close()
        End Try
        If responseObj IsNot Nothing Then
          errInfo = String.Format("{0} {1}", responseObj.result, responseObj.messageError)
        Else
          errInfo = ex.Message
        End If
      Else
        errInfo = ex.Message
        ' With no HTTP response the sale state on the device is unknown, so a cancel is fired and
        ' not awaited. When the server did answer with an error, no cancel is sent.
        Task.Run(Sub() SendCancelSale(deviceId, numDocTeor, numTerminal))
      End If
      Log(String.Format("Error en el cobro: {0}", errInfo))
      RaiseEvent Status("Error en el cobro")
      Return New Models.Respuesta(String.Format("Error en el cobro: {0}", errInfo))
    Catch ex As Exception
      Dim errInfo = ex.Message
      Log(errInfo)
      RaiseEvent Status("Error en el cobro")
      ' Any non-HTTP failure, including a reply that cannot be parsed or has no result, also
      ' schedules a background cancel before returning the error.
      Task.Run(Sub() SendCancelSale(deviceId, numDocTeor, numTerminal))
      Return New Models.Respuesta(String.Format("Error en el cobro: {0}", errInfo))
    End Try
  End Function

  ''' <summary>
  ''' Asks the middleware to abort the sale identified by device, operation and terminal. It returns
  ''' nothing and reports success or failure only through Status. It is called both by the public
  ''' cancel commands and, in the background, after failed sales or refunds.
  ''' </summary>
  Private Sub SendCancelSale(deviceId As String, numDocTeor As String, numTerminal As Integer)
    Try
      If String.IsNullOrEmpty(Token) Then
        Dim auth = SendAuth()
        If Not auth.succes Then
          RaiseEvent Status(auth.errLog)
          ' Without a token the cancel is abandoned, and the authentication message is shown via
          ' Status.
          Exit Sub
        End If
      End If
      Log(New String("_"c, 32))
      Select Case deviceId
        Case "CashRecycler"
          Log("CANCELAR COBRO CON CAJÓN")
        Case Else
          Log(String.Format("CANCELAR COBRO CON {0}", deviceId))
      End Select
      RaiseEvent Status("Cancelando el cobro...")
      Dim uriBuilder As New UriBuilder("https", ApiIP, ApiPort, "api/MiddlewareCommand/CancelSale")
      Log(uriBuilder.Uri.ToString)
      Dim postData = JsonConvert.SerializeObject(New Models.CancelSale With {
          .deviceId = deviceId,
          .operationId = numDocTeor,
          .posId = numTerminal.ToString()
      })
      Log(postData)
      Dim dataBytes = Encoding.UTF8.GetBytes(postData)
      Dim request As HttpWebRequest = WebRequest.Create(uriBuilder.Uri)
      request.Method = "POST"
      request.ContentType = "application/json"
      request.ContentLength = dataBytes.Length()
      request.Headers.Add("Authorization", String.Format("Bearer {0}", Token))
      request.Timeout = 20000
      Dim RequestStream = request.GetRequestStream()
      RequestStream.Write(dataBytes, 0, dataBytes.Length)
      RequestStream.Close()
      Dim responseString As String
      Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
        responseString = reader.ReadToEnd()
      End Using
      Dim infoRespuesta = String.Format("Respuesta: {0}", responseString)
      Log(infoRespuesta)
      Dim responseObj = JsonConvert.DeserializeObject(Of Models.CancelSaleOkResponse)(responseString, JsonSettings)
      ' A non-OK result is described with the CancelSale variant of the codes, so
      ' INCOMPLETE_TRANSACTION reads as "nothing to cancel".
      If responseObj.result.ToUpper = "OK" Then
        RaiseEvent Status("Cobro cancelado")
      Else
        RaiseEvent Status(String.Format("Error cancelando en el cobro: {0}", GetErrorDescription(Models.Comandos.CancelSale, responseObj.result)))
      End If
    Catch ex As WebException
      Dim response = CType(ex.Response, HttpWebResponse)
      If response IsNot Nothing Then Log(String.Format("Error HTTP {0} {1}", CInt(response.StatusCode), response.StatusDescription))
      Dim errInfo As String = ""
      If response IsNot Nothing Then
        ' Clears the shared token just like the other commands, even when this runs on a
        ' background thread during a sale error.
        If response.StatusCode = HttpStatusCode.Unauthorized Then Token = ""
        Dim responseObj As Models.GenericErrorResponse = Nothing
        Try
          Using reader As New StreamReader(response.GetResponseStream())
            responseObj = JsonConvert.DeserializeObject(Of Models.GenericErrorResponse)(reader.ReadToEnd(), JsonSettings)
          End Using
        Catch
        Finally
          response.Close()
        End Try
        If responseObj IsNot Nothing Then
          errInfo = String.Format("{0} {1}", responseObj.result, responseObj.messageError)
        Else
          errInfo = ex.Message
        End If
      Else
        errInfo = ex.Message
      End If
      Log(String.Format("Error cancelando el cobro: {0}", errInfo))
      RaiseEvent Status(String.Format("Error cancelando el cobro: {0}", errInfo))
    Catch ex As Exception
      Dim errInfo = ex.Message
      Log(errInfo)
      RaiseEvent Status(String.Format("Error cancelando el cobro: {0}", errInfo))
    End Try
  End Sub

  ''' <summary>
  ''' Same request pattern as SendSale against the Dispense endpoint, but with a 20-second timeout
  ''' and no automatic cancel on any failure.
  ''' </summary>
  Private Function SendDispense(deviceId As String, importe As Decimal, numDocTeor As String, numTerminal As Integer) As Models.Respuesta
    Try
      If String.IsNullOrEmpty(Token) Then
        Dim auth = SendAuth()
        If Not auth.succes Then
          Return New Models.Respuesta(auth.errLog)
        End If
      End If
      Log(New String("_"c, 32))
      Select Case deviceId
        Case "CashRecycler"
          Log("PAGO CON CAJÓN")
        Case Else
          Log(String.Format("PAGO CON {0}", deviceId))
      End Select
      RaiseEvent Status("Inciando el pago...")
      Dim uriBuilder As New UriBuilder("https", ApiIP, ApiPort, "api/MiddlewareCommand/Dispense")
      Log(uriBuilder.Uri.ToString)
      Dim postData = JsonConvert.SerializeObject(New Models.Dispense With {
          .deviceId = deviceId,
          .operationId = numDocTeor,
          .posId = numTerminal.ToString,
          .amount = Convert.ToInt32(Math.Truncate(importe * 100))
      })
      Log(postData)
      Dim dataBytes = Encoding.UTF8.GetBytes(postData)
      Dim request As HttpWebRequest = WebRequest.Create(uriBuilder.Uri)
      request.Method = "POST"
      request.ContentType = "application/json"
      request.ContentLength = dataBytes.Length()
      request.Headers.Add("Authorization", String.Format("Bearer {0}", Token))
      request.Timeout = 20000
      Dim RequestStream = request.GetRequestStream()
      RequestStream.Write(dataBytes, 0, dataBytes.Length)
      RequestStream.Close()
      Dim responseString As String
      Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
        responseString = reader.ReadToEnd()
      End Using
      Dim infoRespuesta = String.Format("Respuesta: {0}", responseString)
      Log(infoRespuesta)
      Dim responseObj = JsonConvert.DeserializeObject(Of Models.DispenseOkResponse)(responseString, JsonSettings)
      If responseObj.result.ToUpper = "OK" Then
        RaiseEvent Status("Pago realizado")
        ' A payout deposits nothing, so the third total is fixed at 0.
        Return New Models.Respuesta(CDec(responseObj.totalDispensed), CDec(responseObj.totalNotDispensed), 0)
      Else
        RaiseEvent Status("Error en el pago")
        ' The failure keeps the dispensed and pending totals so a partial payout is visible to the
        ' caller.
        Return New Models.Respuesta(responseObj.result, GetErrorDescription(Models.Comandos.Dispense, responseObj.result), CDec(responseObj.totalDispensed), CDec(responseObj.totalNotDispensed))
      End If
    Catch ex As WebException
      Dim response = CType(ex.Response, HttpWebResponse)
      If response IsNot Nothing Then Log(String.Format("Error HTTP {0} {1}", CInt(response.StatusCode), response.StatusDescription))
      Dim errInfo As String = ""
      If response IsNot Nothing Then
        If response.StatusCode = HttpStatusCode.Unauthorized Then Token = ""
        Dim responseObj As Models.GenericErrorResponse = Nothing
        Try
          Using reader As New StreamReader(response.GetResponseStream())
            responseObj = JsonConvert.DeserializeObject(Of Models.GenericErrorResponse)(reader.ReadToEnd(), JsonSettings)
          End Using
        Catch
        Finally
          response.Close()
        End Try
        If responseObj IsNot Nothing Then
          errInfo = String.Format("{0} {1}", responseObj.result, responseObj.messageError)
        Else
          errInfo = ex.Message
        End If
      Else
        errInfo = ex.Message
      End If
      Log(String.Format("Error en el pago: {0}", errInfo))
      RaiseEvent Status("Error en el pago")
      Return New Models.Respuesta(String.Format("Error en el pago: {0}", errInfo))
    Catch ex As Exception
      Dim errInfo = ex.Message
      Log(errInfo)
      RaiseEvent Status("Error en el pago")
      Return New Models.Respuesta(String.Format("Error en el pago: {0}", errInfo))
    End Try
  End Function

  ''' <summary>
  ''' Sends a refund of an earlier operation (orderId) to the CardRefund endpoint, whichever
  ''' deviceId is passed.
  ''' </summary>
  Private Function SendRefund(deviceId As String, importe As Decimal, numDocTeor As String, numTerminal As Integer, idDevolver As String) As Models.Respuesta
    Try
      If String.IsNullOrEmpty(Token) Then
        Dim auth = SendAuth()
        If Not auth.succes Then
          Return New Models.Respuesta(auth.errLog)
        End If
      End If
      Log(New String("_"c, 32))
      Select Case deviceId
        Case "CashRecycler"
          Log("DEVOLUCIÓN CON CAJÓN")
        Case Else
          Log(String.Format("DEVOLUCIÓN CON {0}", deviceId))
      End Select
      RaiseEvent Status("Inciando la devolución...")
      Dim uriBuilder As New UriBuilder("https", ApiIP, ApiPort, "api/MiddlewareCommand/CardRefund")
      Log(uriBuilder.Uri.ToString)
      Dim postData = JsonConvert.SerializeObject(New Models.Refund With {
          .deviceId = deviceId,
          .operationId = numDocTeor,
          .posId = numTerminal.ToString,
          .amount = Convert.ToInt32(Math.Truncate(importe * 100)),
          .orderId = idDevolver
      })
      Log(postData)
      Dim dataBytes = Encoding.UTF8.GetBytes(postData)
      Dim request As HttpWebRequest = WebRequest.Create(uriBuilder.Uri)
      request.Method = "POST"
      request.ContentType = "application/json"
      request.ContentLength = dataBytes.Length()
      request.Headers.Add("Authorization", String.Format("Bearer {0}", Token))
      request.Timeout = 20000
      Dim RequestStream = request.GetRequestStream()
      RequestStream.Write(dataBytes, 0, dataBytes.Length)
      RequestStream.Close()
      Dim responseString As String
      Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
        responseString = reader.ReadToEnd()
      End Using
      Dim infoRespuesta = String.Format("Respuesta: {0}", responseString)
      Log(infoRespuesta)
      Dim responseObj = JsonConvert.DeserializeObject(Of Models.RefundOkResponse)(responseString, JsonSettings)
      If responseObj.result.ToUpper = "OK" Then
        RaiseEvent Status("Devolución realizada")
        ' Only totalRefund is reported, in the first slot; the other two totals are 0.
        Return New Models.Respuesta(CDec(responseObj.totalRefund), 0, 0)
      Else
        RaiseEvent Status("Error en la devolución")
        ' Unlike sale and payout failures, no totals are returned here, only the code and its
        ' description.
        Return New Models.Respuesta(responseObj.result, GetErrorDescription(Models.Comandos.Refund, responseObj.result))
      End If
    Catch ex As WebException
      Dim response = CType(ex.Response, HttpWebResponse)
      If response IsNot Nothing Then Log(String.Format("Error HTTP {0} {1}", CInt(response.StatusCode), response.StatusDescription))
      Dim errInfo As String = ""
      If response IsNot Nothing Then
        If response.StatusCode = HttpStatusCode.Unauthorized Then Token = ""
        Dim responseObj As Models.GenericErrorResponse = Nothing
        Try
          Using reader As New StreamReader(response.GetResponseStream())
            responseObj = JsonConvert.DeserializeObject(Of Models.GenericErrorResponse)(reader.ReadToEnd(), JsonSettings)
          End Using
        Catch
        Finally
          response.Close()
        End Try
        If responseObj IsNot Nothing Then
          errInfo = String.Format("{0} {1}", responseObj.result, responseObj.messageError)
        Else
          errInfo = ex.Message
        End If
      Else
        errInfo = ex.Message
      End If
      Log(String.Format("Error en la devolución: {0}", errInfo))
      RaiseEvent Status("Error en la devolución")
      Return New Models.Respuesta(String.Format("Error en la devolución: {0}", errInfo))
    Catch ex As Exception
      Dim errInfo = ex.Message
      Log(errInfo)
      RaiseEvent Status("Error en la devolución")
      ' Only the generic Catch schedules a background cancel here; HTTP errors from the refund
      ' endpoint do not.
      Task.Run(Sub() SendCancelSale(deviceId, numDocTeor, numTerminal))
      Return New Models.Respuesta(String.Format("Error en la devolución: {0}", errInfo))
    End Try
  End Function

#End Region


#Region "AUX"

  ''' <summary>
  ''' Maps a middleware result code to a Spanish description and returns "[code] description". For
  ''' example, "BUSY" gives "[BUSY] Dispositivo ocupado con otra operación.". Matching is exact and
  ''' case-sensitive, so the lowercase card codes must arrive lowercase, and any unlisted code
  ''' yields "Error desconocido".
  ''' </summary>
  Private Function GetErrorDescription(cmd As Models.Comandos, result As String) As String
    Dim desc As String
    Select Case result
      Case "OK"
        desc = "Resultado correcto."
      Case "CLAIMED"
        desc = "Dispositivo en uso por otro TPV."
      Case "DEVICE_NEEDED"
        desc = "Dispositivo no especificado."
      Case "DEVICE_UNKNOWN"
        desc = "Dispositivo desconocido."
      Case "BUSY"
        desc = "Dispositivo ocupado con otra operación."
      Case "DEVICE_NON_INITIALIZED"
        desc = "Dispositivo no inicializado"
      Case "CASH_REGISTER_OPEN_REQUIRED"
        desc = "Es necesario ejecutar el comando CASH_REGISTER_OPEN que se podrá ejecutar desde la aplicación POSApp de Prosegur."
      Case "MISSED_PARAMETER"
        desc = "Faltan uno o más parámetros de entrada."
      Case "INVALID_AMOUNT"
        desc = "El importe especificado no es válido."
      Case "TRANSACTION_IN_PROGRESS"
        desc = "Ya hay otra operación en curso."
      Case "CANCELLED"
        desc = "El pago se canceló."
      Case "CASH_SHORTAGE"
        desc = "No hay suficiente efectivo en la máquina para completar el pago. Revisar los totales depositados, dispensados y por dispensar."
      ' The same code means different things per command: partial dispensing for Sale, nothing to
      ' cancel for CancelSale, and a plain "Error" for Dispense or Refund.
      Case "INCOMPLETE_TRANSACTION"
        If cmd = Models.Comandos.Sale Then
          desc = "Se intentó dispensar efectivo, pero por algún motivo no se pudo completar. Se distribuyó una cantidad parcial. Revisar los totales depositados, dispensados y por dispensar."
        ElseIf cmd = Models.Comandos.CancelSale Then
          desc = "No hay ningún pago en curso para cancelar."
        Else
          desc = "Error"
        End If
      Case "NO_TRANSACTION_IN_PROGRESS"
        desc = "No hay ningún pago en curso para cancelar"
      Case "NACK"
        desc = "No es posible hacer devoluciones con pasarela"
      Case "ERROR_GENERIC"
        desc = "Error en el ingreso de la información"
      Case "TRANSACTION_ERROR"
        desc = "Error en la transacción"
      Case "CASHLOGY_ERROR"
        desc = "Error cashlogy"
      Case "card_declined"
        desc = "Tarjeta rechazada"
      Case "card_issue"
        desc = "Error de tarjeta"
      Case "wrong_pin"
        desc = "PIN incorrecto"
      Case Else
        desc = "Error desconocido"
    End Select
    Return String.Format("[{0}] {1}", result, desc)
  End Function

  ''' <summary>
  ''' All diagnostic output goes through here with a "PROSEGUR CLIENT:" prefix into zLogPerifericos.
  ''' When logging is off, nothing is written.
  ''' </summary>
  Private Sub Log(s As String)
    If LogActivo Then
      zLogPerifericos.Add(String.Format("PROSEGUR CLIENT: {0}", s))
    End If
  End Sub

  Private Function AcceptAllCertifications(
       sender As Object,
       certification As X509Certificate,
       chain As X509Chain,
       policyErrors As SslPolicyErrors) As Boolean
    If policyErrors = SslPolicyErrors.None Then Return True
    Dim request = TryCast(sender, HttpWebRequest)
    Return request IsNot Nothing AndAlso String.Equals(request.RequestUri.Host, ApiIP, StringComparison.OrdinalIgnoreCase)
  End Function

#End Region

End Class
End Namespace
