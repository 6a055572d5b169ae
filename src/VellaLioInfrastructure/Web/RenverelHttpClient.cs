/*
 * Wraps an HttpClient that talks JSON to one service path and turns each request's outcome into
 * the Result and ValidationResult types, so per-request failures come back as messages rather than
 * exceptions. Both constructors go through Setup, which picks or adopts the HttpClient and sets
 * its base address, Accept header, language, timeout and optional key headers once. SetParam
 * stores values in the ParamString built from the configured relative URI, and that ParamString's
 * text is the path prefix of every later request. Each public verb method passes a delegate that
 * sends the request to one of four private converters. The converters share one flow: a success
 * reads the body, a failure tries to read a problem-details body, and an exception becomes an
 * error message.
 */
using System.Net.Http.Json;
using System.Text.Json;
using VellaLio.Infrastructure.Exceptions;
using VellaLio.Infrastructure.Reflection;
using VellaLio.Infrastructure.Traducs;
using VellaLio.Infrastructure.Validation;
using Microsoft.Extensions.Options;

namespace VellaLio.Infrastructure.Web;

public class RenverelHttpClient
{
    /// <summary>
    /// Assigned only in Setup. Client returns this same instance, so headers a caller changes
    /// through it apply to every later request.
    /// </summary>
    private HttpClient _httpClient;
    public HttpClient Client
    {
        get
        {
            return _httpClient;
        }
    }
    /// <summary>
    /// Used by all four converters to wrap a caught exception as a message under the key
    /// "Exception".
    /// </summary>
    public static Message ExceptionError(System.Exception ex)
    {
        return Message.NewExceptionError("Exception", ex);
    }
    /// <summary>
    /// Added after ExceptionError when the exception is an OperationCanceledException, which
    /// HttpClient raises when its Timeout elapses. Each read of the property builds a new Message.
    /// </summary>
    public static Message TimeOutError
    {
        get {
            return Message.NewUserErrorStopValidation("TimeOut", Traduc.TiempoExcedido);
        }
    }
    private const string jsonMedia = "application/json";
    /// <summary>
    /// Holds the state that SetParam changes. The state is never reset, so a value set for one call
    /// stays in place for every later call on this instance.
    /// </summary>
    private ParamString _urlAdaptor;

    /// <summary>
    /// No client is supplied, so Setup creates one, using config.HttpClientHandler when it is set.
    /// </summary>
    public RenverelHttpClient(RenverelHttpClientConfig config)
    {
         this.Setup(null, config);
    }

    /// <summary>
    /// A null client is rejected here; otherwise Setup would quietly replace it with a new
    /// HttpClient.
    /// </summary>
    public RenverelHttpClient(HttpClient client, RenverelHttpClientConfig config)
    {
        if (client == null)
            throw new System.ArgumentNullException(nameof(client));
        
        this.Setup(client, config);
    }

    /// <summary>
    /// A null config throws ArgumentNullException before any client is created or changed. The
    /// client is chosen first because every later step changes its default headers.
    /// </summary>
    private void Setup(HttpClient? client, RenverelHttpClientConfig? clientConfig){
        var config = clientConfig;
        if (config == null)
            throw new System.ArgumentNullException(nameof(config));

        // An injected client wins. Without one, a configured handler gives new
        // HttpClient(handler), and otherwise a bare HttpClient is created.
        _httpClient = client ?? ((config.HttpClientHandler != null) ? new HttpClient(config.HttpClientHandler) : new HttpClient());
        _urlAdaptor = new ParamString(config.ServiceRelativeUri);

        // When ServerUri is empty, the client keeps whatever BaseAddress it already had. A
        // malformed ServerUri makes the Uri constructor throw.
        if (!String.IsNullOrEmpty(config.ServerUri))
        {
            Client.BaseAddress = new Uri(config.ServerUri);
        }

        // Clear also removes any default headers an injected client brought with it, so all
        // request headers come only from the lines below.
        Client.DefaultRequestHeaders.Clear();
        Client.DefaultRequestHeaders.Accept.Add(new System.Net.Http.Headers.MediaTypeWithQualityHeaderValue(jsonMedia));

        if (!String.IsNullOrEmpty(config.AcceptLanguage))
        {
            Client.DefaultRequestHeaders.AcceptLanguage.Add(new System.Net.Http.Headers.StringWithQualityHeaderValue(config.AcceptLanguage));
        }
        // A zero TimeSpan is the default and means "not configured", so HttpClient keeps its own
        // timeout of 100 seconds.
        if (config.Timeout != default(System.TimeSpan))
        {
            _httpClient.Timeout = config.Timeout;
        }
        // The header is added only when both its name and its value are non-empty. The database id
        // header below follows the same rule.
        if (!String.IsNullOrEmpty(config.ApiKeyName) && !String.IsNullOrEmpty(config.ApiKeyValue))
        {
            Client.DefaultRequestHeaders.Add(config.ApiKeyName, config.ApiKeyValue);
        }
        if (!String.IsNullOrEmpty(config.DatabaseIdName) && !String.IsNullOrEmpty(config.DatabaseIdValue))
        {
            Client.DefaultRequestHeaders.Add(config.DatabaseIdName, config.DatabaseIdValue);
        }
    }

    /// <summary>
    /// Returns this so calls can be chained, as in SetParam("id", "5").ResultGET_Async&lt;T&gt;().
    /// </summary>
    public RenverelHttpClient SetParam(string key, string value) 
    {
        _urlAdaptor.Set(key, value);
        return this;
    }

    /// <summary>
    /// The PUT and POST methods serialize paramDTO as the JSON body and send it to the adaptor path
    /// with no suffix.
    /// </summary>
    public async Task<Result<T>> ResultPUT_Async<T, TParam>(TParam paramDTO)
    {
        return await ResultFromHttpContent<T>(async () => await Client.PutAsJsonAsync(_urlAdaptor.ToString(), paramDTO));
    }
    public async Task<Result> ResultPUT_Async<TParam>(TParam paramDTO)
    {
        return await ResultFromHttpContent(async () => await Client.PutAsJsonAsync(_urlAdaptor.ToString(), paramDTO));
    }
    public async Task<ValidationResult<T>> ValidationResultPUT_Async<T, TParam>(TParam paramDTO)
    {
        return await ValidationResultFromHttpContent<T>(async () => await Client.PutAsJsonAsync(_urlAdaptor.ToString(), paramDTO));
    }
    public async Task<ValidationResult> ValidationResultPUT_Async<TParam>(TParam paramDTO)
    {
        return await ValidationResultFromHttpContent(async () => await Client.PutAsJsonAsync(_urlAdaptor.ToString(), paramDTO));
    }
    /// <summary>
    /// uriParams is appended by plain concatenation, with no separator or escaping. If the adaptor
    /// yields "orders", passing "/5" requests "orders/5".
    /// </summary>
    public async Task<Result<T>> ResultDELETE_Async<T>(string uriParams)
    {
        return await ResultFromHttpContent<T>(async () => await Client.DeleteAsync(_urlAdaptor.ToString() + uriParams));
    }

    /// <summary>
    /// The options are used only to read the response body.
    /// </summary>
    public async Task<Result<T>> ResultDELETE_Async<T>(string uriParams, JsonSerializerOptions jsonSerializerOptions)
    {
        return await ResultFromHttpContent<T>(async () => await Client.DeleteAsync(_urlAdaptor.ToString() + uriParams), jsonSerializerOptions);
    }
    public async Task<Result> ResultDELETE_Async(string uriParams)
    {
        return await ResultFromHttpContent(async () => await Client.DeleteAsync(_urlAdaptor.ToString() + uriParams));
    }
    public async Task<ValidationResult<T>> ValidationResultDELETE_Async<T>(string uriParams)
    {
        return await ValidationResultFromHttpContent<T>(async () => await Client.DeleteAsync(_urlAdaptor.ToString() + uriParams));
    }
    public async Task<ValidationResult> ValidationResultDELETE_Async(string uriParams)
    {
        return await ValidationResultFromHttpContent(async () => await Client.DeleteAsync(_urlAdaptor.ToString() + uriParams));
    }
    /// <summary>
    /// With the default empty suffix, the request goes to the adaptor path alone.
    /// </summary>
    public async Task<Result<T>> ResultGET_Async<T>(string uriParams = "")
    {
        return await ResultFromHttpContent<T>(async () => await Client.GetAsync(_urlAdaptor.ToString() + uriParams));
    }

    public async Task<Result<T>> ResultGETWithCustomJsonOption_Async<T>(JsonSerializerOptions jsonSerializerOptions, string uriParams = "")
    {
        return await ResultFromHttpContent<T>(async () => await Client.GetAsync(_urlAdaptor.ToString() + uriParams), jsonSerializerOptions);
    }
    public async Task<Result> ResultGET_Async(string uriParams = "")
    {
        return await ResultFromHttpContent(async () => await Client.GetAsync(_urlAdaptor.ToString() + uriParams));
    }
    public async Task<ValidationResult<T>> ValidationResultGET_Async<T>(string uriParams = "")
    {
        return await ValidationResultFromHttpContent<T>(async () => await Client.GetAsync(_urlAdaptor.ToString() + uriParams));
    }
    public async Task<ValidationResult> ValidationResultGET_Async(string uriParams = "")
    {
        return await ValidationResultFromHttpContent(async () => await Client.GetAsync(_urlAdaptor.ToString() + uriParams));
    }
    /// <summary>
    /// The PATCH methods send null content, so no body is sent.
    /// </summary>
    public async Task<Result<T>> ResultPATCH_Async<T>(string uriParams = "")
    {
        return await ResultFromHttpContent<T>(async () => await Client.PatchAsync(_urlAdaptor.ToString() + uriParams, null));
    }
    public async Task<Result> ResultPATCH_Async(string uriParams = "")
    {
        return await ResultFromHttpContent(async () => await Client.PatchAsync(_urlAdaptor.ToString() + uriParams, null));
    }
    public async Task<ValidationResult<T>> ValidationResultPATCH_Async<T>(string uriParams = "")
    {
        return await ValidationResultFromHttpContent<T>(async () => await Client.PatchAsync(_urlAdaptor.ToString() + uriParams, null));
    }
    public async Task<ValidationResult> ValidationResultPATCH_Async(string uriParams = "")
    {
        return await ValidationResultFromHttpContent(async () => await Client.PatchAsync(_urlAdaptor.ToString() + uriParams, null));
    }
    public async Task<Result<T>> ResultPOST_Async<T, TParam>(TParam paramDTO)
    {
        return await ResultFromHttpContent<T>(async () => await Client.PostAsJsonAsync(_urlAdaptor.ToString(), paramDTO));
    }
    /// <summary>
    /// The same options both serialize the request and read the response. The non-generic overload
    /// below uses them only to serialize, because its converter never reads a success body.
    /// </summary>
    public async Task<Result<T>> ResultPOST_Async<T, TParam>(TParam paramDTO, JsonSerializerOptions jsonSerializerOptions)
    {
        return await ResultFromHttpContent<T>(async () => await Client.PostAsJsonAsync(_urlAdaptor.ToString(), paramDTO, jsonSerializerOptions), jsonSerializerOptions);
    }
    public async Task<Result> ResultPOST_Async<TParam>(TParam paramDTO)
    {
        return await ResultFromHttpContent(async () => await Client.PostAsJsonAsync(_urlAdaptor.ToString(), paramDTO));
    }
    public async Task<Result> ResultPOST_Async<TParam>(TParam paramDTO, JsonSerializerOptions jsonSerializerOptions)
    {
        return await ResultFromHttpContent(async () => await Client.PostAsJsonAsync(_urlAdaptor.ToString(), paramDTO, jsonSerializerOptions));
    }
    public async Task<ValidationResult<T>> ValidationResultPOST_Async<T, TParam>(TParam paramDTO)
    {
        return await ValidationResultFromHttpContent<T>(async () => await Client.PostAsJsonAsync(_urlAdaptor.ToString(), paramDTO));
    }
    public async Task<ValidationResult> ValidationResultPOST_Async<TParam>(TParam paramDTO)
    {
        return await ValidationResultFromHttpContent(async () => await Client.PostAsJsonAsync(_urlAdaptor.ToString(), paramDTO));
    }

    /// <summary>
    /// A success reads the body as T, using the options if given, and attaches an HTTP message
    /// built from the response. A failure returns either a builder made from the problem details
    /// and status code, or only the HTTP message when none can be read.
    /// </summary>
    private static async Task<Result<T>> ResultFromHttpContent<T>(Func<Task<HttpResponseMessage>> func, JsonSerializerOptions? jsonSerializerOptions = null)
    {
        try
        {
            var response = await func().ConfigureAwait(false);

            // An empty or non-JSON success body makes ReadFromJsonAsync throw. That exception
            // lands in the catch below, so the caller gets an exception message instead of a
            // value.
            if (response.IsSuccessStatusCode)
                return new ResultBuilder<T>(await response.Content.ReadFromJsonAsync<T>(jsonSerializerOptions).ConfigureAwait(false)).Add(Message.NewHttpMessage(response));

            // Reached only for non-success status codes.
            RenverelProblemDetails? problemDetails = await HandleHttpResponse(response).ConfigureAwait(false);
            if (problemDetails != null)
            {
                return new ResultBuilder<T>(problemDetails, (int)response.StatusCode);
            }
            else
            {
                return new ResultBuilder<T>().Add(Message.NewHttpMessage(response));
            }

        }
        catch (Exception ex)
        {
            ResultBuilder<T> result = new ResultBuilder<T>().Add(ExceptionError(ex));
            // On a timeout the result carries two messages, "Exception" and then "TimeOut". Any
            // other exception carries only the first.
            if (ex is OperationCanceledException)
                result.Add(TimeOutError);

            return result;
        }
    }

    /// <summary>
    /// Same flow as the generic converter, except that a success never reads the body.
    /// </summary>
    private static async Task<Result> ResultFromHttpContent(Func<Task<HttpResponseMessage>> func)
    {
        try
        {
            var response = await func().ConfigureAwait(false);

            if (response.IsSuccessStatusCode)
                return new ResultBuilder().Add(Message.NewHttpMessage(response));

            RenverelProblemDetails? problemDetails = await HandleHttpResponse(response).ConfigureAwait(false);
            if (problemDetails != null)
            {
                return new ResultBuilder(problemDetails, (int)response.StatusCode);
            }
            else
            {
                return new ResultBuilder().Add(Message.NewHttpMessage(response));
            }            
        }
        catch (Exception ex)
        {
            var result = new ResultBuilder().Add(ExceptionError(ex));
            if (ex is OperationCanceledException)
                result.Add(TimeOutError);

            return result;
        }
    }

    /// <summary>
    /// Same flow as ResultFromHttpContent&lt;T&gt;, but messages are attached as general messages,
    /// and the success body is always read with default serializer options.
    /// </summary>
    private static async Task<ValidationResult<T>> ValidationResultFromHttpContent<T>(Func<Task<HttpResponseMessage>> func)
    {
        try
        {
            var response = await func().ConfigureAwait(false);

            if (response.IsSuccessStatusCode)
                return new ValidationResultBuilder<T>(await response.Content.ReadFromJsonAsync<T>().ConfigureAwait(false)).AddGeneralMessage(Message.NewHttpMessage(response));

            RenverelProblemDetails? problemDetails = await HandleHttpResponse(response).ConfigureAwait(false);
            if (problemDetails != null)
            {
                return new ValidationResultBuilder<T>(problemDetails, (int)response.StatusCode);
            }
            else
            {
                return new ValidationResultBuilder<T>().AddGeneralMessage(Message.NewHttpMessage(response));
            }
        }
        catch (Exception ex)
        {
            var result = new ValidationResultBuilder<T>(default).AddGeneralMessage(ExceptionError(ex));
            if (ex is OperationCanceledException)
                result.AddGeneralMessage(TimeOutError);

            return result;
        }
    }
    /// <summary>
    /// The validation counterpart of the body-less converter: a success attaches only the HTTP
    /// message.
    /// </summary>
    private static async Task<ValidationResult> ValidationResultFromHttpContent(Func<Task<HttpResponseMessage>> func)
    {
        try
        {
            var response = await func().ConfigureAwait(false);

            if (response.IsSuccessStatusCode)
                return new ValidationResultBuilder().AddGeneralMessage(Message.NewHttpMessage(response));

            RenverelProblemDetails? problemDetails = await HandleHttpResponse(response).ConfigureAwait(false);
            if (problemDetails != null)
            {
                return new ValidationResultBuilder(problemDetails, (int)response.StatusCode);
            }
            else
            {
                return new ValidationResultBuilder().AddGeneralMessage(Message.NewHttpMessage(response));
            }
        }
        catch (Exception ex)
        {
            var result = new ValidationResultBuilder().AddGeneralMessage(ExceptionError(ex));
            if (ex is OperationCanceledException)
                result.AddGeneralMessage(TimeOutError);

            return result;
        }
    }

    /// <summary>
    /// Returns null when the body cannot be read as JSON of this shape, for example when it is
    /// empty or plain text. The callers then fall back to a bare HTTP message. A JSON object
    /// without problem-details fields, such as "{}", still deserializes and yields a non-null
    /// result.
    /// </summary>
    private static async Task<RenverelProblemDetails?> HandleHttpResponse(HttpResponseMessage response)
    {
        try
        {
            return await response.Content.ReadFromJsonAsync<RenverelProblemDetails>();
        }
        catch
        {
            return null;
        }
    }
}
