''' <summary>Cliente de la API REST</summary>
Partial Friend Class WebApiClient
    Implements IDisposable

#Region "Campos"
    ''' <summary>
    ''' One HttpClient per instance; the base address, timeout and apiKey header are fixed at
    ''' construction and shared by every call.
    ''' </summary>
    Private ReadOnly cliente As System.Net.Http.HttpClient
    Private ReadOnly jsonOpciones As System.Text.Json.JsonSerializerOptions
    Private ReadOnly log As CapaUtil.ILog  ' Instancia del componente de log
#End Region
#Region "Constructor"
    ''' <summary>Constructor</summary>
    ''' <param name="apiKey">Api key Wallet check-in (POBroker)</param>
    ''' <param name="config">Configuración</param>
    Public Sub New(apiKey As String, config As WalletModels.ApiClientConfig)
        ' Inicializar cliente HTTP
        Me.cliente = New Net.Http.HttpClient With {
            .BaseAddress = New Uri(config.BaseUrl),
            .Timeout = config.TimeoutRequest
        }
        ' Añadir cabecera con Api Key, que también sirve como id de cliente
        Me.cliente.DefaultRequestHeaders.Add("apiKey", apiKey)
        ' Inicializar opciones de serialización Json
        Me.jsonOpciones = New System.Text.Json.JsonSerializerOptions With {
            .PropertyNamingPolicy = Text.Json.JsonNamingPolicy.CamelCase
        }
        ' Inicializar Log
        Me.log = config.Log
    End Sub
#End Region

#Region "HTTP POST/PUT Genérico"
    ''' <summary>Llamada genérica HTTP PUT/POST a la API</summary>
    ''' <typeparam name="TRequest">Tipo que modela la llamada HTTP a la API</typeparam>
    ''' <typeparam name="TResponse">Tipo que modela la respuesta de la API</typeparam>
    ''' <typeparam name="TBadRequest">Tipo que modela la respuesta de error de la API</typeparam>
    ''' <param name="metodo">Método Http a emplear. Sólo permitidos PUT o POST</param>
    ''' <param name="endpoint">Método url a invocar, añadido a la BaseUrl. EJ: "accounts/connect"</param>
    ''' <param name="request">Datos enviados en el cuerpo de la petición</param>
    ''' <returns>La respuesta procesada de la API</returns>
    Private Async Function GetDataAsync(Of TRequest, TResponse, TBadRequest)(metodo As Net.Http.HttpMethod, endpoint As String, request As TRequest) As Task(Of WalletModels.PairHolder(Of TResponse, TBadRequest))
        ' Errors come back through Correcto and Traza instead of being thrown; Codigo keeps its
        ' default when no response arrives.
        Dim response As New WalletModels.PairHolder(Of TResponse, TBadRequest)
        Try
            If metodo = Net.Http.HttpMethod.Put Then
                Me.LogDebug($"PUT {Me.cliente.BaseAddress}{endpoint}")
            ElseIf metodo = Net.Http.HttpMethod.Post Then
                Me.LogDebug($"POST {Me.cliente.BaseAddress}{endpoint}")
            Else
                ' Any other method returns here, before a request is sent.
                Me.LogDebug($"{metodo} {Me.cliente.BaseAddress}{endpoint}!!!")
                response.Correcto = False
                response.Traza = $"Método {metodo} incorrecto. Sólo se admiten PUT y POST."
                Return response
            End If

            ' Si hay datos en cuerpo de la petición los serializa
            Dim httpContent As New Net.Http.StringContent("")
            ' With no request, the body is an empty string without a JSON content type.
            If request IsNot Nothing Then
                ' Camel case naming sends a property Terminal as "terminal", and replies are read
                ' with the same rule.
                Dim requestJson As String = System.Text.Json.JsonSerializer.Serialize(request, Me.jsonOpciones)
                httpContent = New Net.Http.StringContent(requestJson, Text.Encoding.UTF8)
                ' Replaces the text/plain type that StringContent sets; no charset parameter is
                ' sent, though the bytes stay UTF-8.
                httpContent.Headers.ContentType = New Net.Http.Headers.MediaTypeWithQualityHeaderValue("application/json")
                Me.LogDebug($"Content {requestJson}")
            End If

            ' Envía petición HTTP
            Dim httpServerResponse As Net.Http.HttpResponseMessage
            If metodo = Net.Http.HttpMethod.Put Then
                httpServerResponse = Await Me.cliente.PutAsync(endpoint, httpContent)
            Else
                ' Only POST reaches here, since other methods returned earlier.
                httpServerResponse = Await Me.cliente.PostAsync(endpoint, httpContent)
            End If


            ' 1.1-Evalúa respuesta HTTP: "OK" o "Created"
            response.Codigo = httpServerResponse.StatusCode
            ' The body is read before the switch so that every branch, failures included, can use
            ' it.
            Dim httpResponseTexto As String = Await httpServerResponse.Content.ReadAsStringAsync
            Me.LogDebug($"HTTP {CType(httpServerResponse.StatusCode, Integer)} {httpServerResponse.ReasonPhrase}")
            Select Case httpServerResponse.StatusCode
                Case Is = Net.HttpStatusCode.OK, ' HTTP 200
                     Net.HttpStatusCode.Created  ' HTTP 201
                    ' An empty or mismatched body throws JsonException here, which the last catch
                    ' reports as an unexpected error.
                    response.Datos = System.Text.Json.JsonSerializer.Deserialize(Of TResponse)(httpResponseTexto, Me.jsonOpciones)
                    response.Correcto = True
                    Me.LogDebug($"{httpResponseTexto}")
                Case Is = Net.HttpStatusCode.BadRequest,   ' 1.2-Evalúa respuesta HTTP: ERRORES ID-NEGOCIO
                     Net.HttpStatusCode.Unauthorized,      ' HTTP 401
                     Net.HttpStatusCode.Forbidden,         ' HTTP 403
                     Net.HttpStatusCode.NotFound,          ' HTTP 404
                     Net.HttpStatusCode.InternalServerError ' HTTP 500
                    ' These codes have no fallback, so a body that is not valid TBadRequest JSON
                    ' ends in the last catch, not in an HTTP trace.
                    response.DatosError = System.Text.Json.JsonSerializer.Deserialize(Of TBadRequest)(httpResponseTexto, Me.jsonOpciones)
                    response.Correcto = False
                    Me.LogDebug($"{httpResponseTexto}")
                Case Is = Net.HttpStatusCode.Conflict      ' HTTP 409
                    response.DatosError = System.Text.Json.JsonSerializer.Deserialize(Of TBadRequest)(httpResponseTexto, Me.jsonOpciones)
                    response.Correcto = False
                    Me.LogDebug($"{httpResponseTexto}")
                Case Else
                    Try
                        ' For other codes an unparseable body falls back to a trace such as "Error
                        ' HTTP BadGateway Bad Gateway: <body>".
                        response.DatosError = System.Text.Json.JsonSerializer.Deserialize(Of TBadRequest)(httpResponseTexto, Me.jsonOpciones)
                        response.Correcto = False
                        Me.LogDebug($"{httpResponseTexto}")
                    Catch ex As Exception
                        ' 1.3-Evalúa respuesta HTTP: OTROS ERRORES: HTTPS, DNS, problemas de red...
                        response.Traza = $"Error HTTP {httpServerResponse.StatusCode} {httpServerResponse.ReasonPhrase}: {httpResponseTexto}"
                        response.Correcto = False
                    End Try

            End Select
        Catch ex As TaskCanceledException When Not ex.CancellationToken.IsCancellationRequested
            response.Correcto = False
            response.Traza = "Tiempo de espera agotado."
            Me.LogDebug("TaskCanceledException (timeout)")
        Catch ex As Net.Http.HttpRequestException
            response.Correcto = False
            Dim detalle As String = ex.Message
            ' The empty catch keeps the connection trace set even if reading the inner messages
            ' fails.
            Try
                If ex.InnerException IsNot Nothing Then
                    detalle = detalle & " " & ex.InnerException.Message
                    If ex.InnerException.InnerException IsNot Nothing Then
                        detalle = detalle & " " & ex.InnerException.InnerException.Message
                    End If
                End If
            Catch
            End Try
            response.Traza = $"Error de conexión: {detalle}"
            Me.LogDebug($"HttpRequestException: {detalle}")
        Catch ex As Exception
            response.Correcto = False
            Dim detalle As String = ex.Message
            ' Only one inner level is included here, unlike the connection case.
            If ex.InnerException IsNot Nothing Then
                detalle = detalle & " " & ex.InnerException.Message
            End If
            response.Traza = $"Error inesperado: {detalle}"
            Me.LogDebug($"Exception: {detalle}")
        End Try

        Return response
    End Function
#End Region

    ''' <summary>
    ''' Adds a trace line to the configured log, when there is one.
    ''' </summary>
    Private Sub LogDebug(ByVal texto As String)
        Me.log?.AnyadirMensaje(texto)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.LogDebug("DISPOSE")
        Me.cliente.Dispose()
    End Sub
End Class
