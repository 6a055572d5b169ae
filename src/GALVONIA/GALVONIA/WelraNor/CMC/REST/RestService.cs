using System;
using System.IO;
using System.Text;
using System.Xml;
using System.Net;
using System.Xml.Serialization;
using System.Collections.Generic;
using System.Reflection;
using System.Text.RegularExpressions;
using GALVONIA.WelraNor.CMC.HTTPd;
using GALVONIA.WelraNor.CMC.REST.Attributes;

namespace GALVONIA.WelraNor.CMC.REST
{
	class RESTResponse
	{
		public HttpStatusCode HttpCode;
		public Object Data;
		public string ContentType;

		public RESTResponse (HttpStatusCode httpCode, Object data, string contentType)
		{
			HttpCode = httpCode;
			Data = data;
			ContentType = contentType;
		}

		public RESTResponse(HttpStatusCode httpCode) : this(httpCode, null, null)
		{
		}
	}

	class RESTService
	{
		private static UTF8Encoding _encoding = new UTF8Encoding();

		private struct MethodType {
			public string methodName;
			public System.Type attributeType;
				
			public MethodType(string methodName, System.Type attributeType)
			{
				this.methodName = methodName;
				this.attributeType = attributeType;
			}
		}

		private Dictionary<string, IList<System.Reflection.MethodInfo>> _handlers = new Dictionary<string, IList<System.Reflection.MethodInfo>>();

		// HTTPd.HttpServer wrapper for REST services
		private HttpServer _server;
		public int Port = 8080; // Default REST port

		public RESTService()
		{
			FindHandlers();
		}

		private void FindHandlers()
		{
			foreach (MethodInfo method in this.GetType().GetMethods())
			{
				if (Attribute.IsDefined(method, typeof(REST.Attributes.Handler))) {
					string methodType = ((REST.Attributes.Handler) Attribute.GetCustomAttribute(method, typeof(REST.Attributes.Handler))).methodType.ToString();
					if (_handlers.ContainsKey(methodType)) {
						_handlers[methodType].Add(method);
					} else {
						List<System.Reflection.MethodInfo> methods = new List<MethodInfo>();
						methods.Add(method);
						_handlers.Add(methodType, methods);
					}
				}
			}
		}
		
		public void Start()
		{
			_server = new HttpServer(Port);
			_server.RequestReceivedEvent += ProcessRequest;
			_server.Start();
		}

		public void Stop()
		{
			if (_server != null) {
				_server.Stop();
				_server = null;
			}
		}

		// Returns true if a REST service is currently started
		public bool IsStarted
		{
			get {
				return _server != null;
			}
		}

		/// <summary>
		/// Internal handler for HTTP requests, will invoke the corresponding method 
		/// for the received REST service
		/// </summary>
		/// <param name="request">The client's RESTfull HTTP request</param>
		/// <param name="response">An object to construct the response from</param>
		private void ProcessRequest(HttpRequest request, HttpResponse response)
		{
			try {
				MethodInfo handler = null;
				int matchLength = 0;
				Match matchingUrl = null;
				
				IList<MethodInfo> requestHandlers;
				_handlers.TryGetValue(request.Method, out requestHandlers);

				if (requestHandlers == null)
				{
					// Method not allowed
					throw new RESTException(HttpStatusCode.MethodNotAllowed);
				}

				// Find the best first match of the restfull handlers
				foreach(MethodInfo method in requestHandlers)
				{

					REST.Attributes.Handler attribute =  (REST.Attributes.Handler) Attribute.GetCustomAttribute(method, typeof(REST.Attributes.Handler));
					int matchLengthTmp = attribute.regexp.ToString().Length;
					Match matchingUrlTmp =  attribute.regexp.Match(request.URL);

					if (matchingUrlTmp.Success && matchLengthTmp > matchLength) {
						handler = method;
						matchLength = matchLengthTmp;
						matchingUrl = matchingUrlTmp;
					} 
				}

				if (handler == null)
				{
					// URl not found
					throw new RESTException(HttpStatusCode.NotFound);
				} 

				// Check whether the handler expects the HTTP request as first parameter
				bool isFirstParameterHTTPRequest = false;

				ParameterInfo[] parameters = handler.GetParameters();

				if (parameters.Length > 0) {
					if (parameters[0].ParameterType == typeof(HttpRequest)) {
						isFirstParameterHTTPRequest = true;
					}
				}

				// Construct a parameter array for the method call
				object[] methodParameters;
				
				if (isFirstParameterHTTPRequest) {
					methodParameters = new object[matchingUrl.Groups.Count]; // +1 since the http request is first parameter but not part of regexp group match
					methodParameters[0] = request;
				} else {
					methodParameters = new object[matchingUrl.Groups.Count - 1];
				}

				// Start at 1 since the first group is the entire match
				for(int i=1; i < matchingUrl.Groups.Count; i++)
				{
					// and the parameters map 1:1 to the RegExp matches.
					// BUT if the handler method has the request passed as first (implicit or not) parameter, we have to skip it. 
					int methodParameterPos = isFirstParameterHTTPRequest == true ? i : i-1;
					methodParameters[methodParameterPos] = (object) matchingUrl.Groups[i].ToString();
				}

				object returnValue;
				try {
					// Invoke the appropriate handler
					returnValue = handler.Invoke(this, methodParameters);
				} catch(TargetInvocationException e) {
					throw e.InnerException;
				}
				if (returnValue == null)
				{
					// trigger an empty response
					response.StatusCode = 204;
					response.PushResponse();
				}
				else
				{
					// Default HTTP response code and content type (will be overriden when the handler
					// returns an instance of a RestResponse)
					HttpStatusCode httpCode = HttpStatusCode.OK;
					string contentType = "text/xml";

					// Extract the data from the response
					if (returnValue is RESTResponse) {
						RESTResponse restReturnValue = (RESTResponse) returnValue;
						
						httpCode = restReturnValue.HttpCode;
						returnValue = restReturnValue.Data;
						contentType = restReturnValue.ContentType;
					}

					// Send the response

					string data = null;

					if (returnValue is XmlDocument) {
						data = XmlToString((XmlDocument) returnValue);
					} else if (returnValue != null) {
						data = returnValue.ToString();
					}

					SendHttpResponse(response, httpCode, contentType, data);
				}
			} catch (RESTException e) {
				// Handle RESTexceptions
				SendXmlErrorResponse(response, e);
			} catch (Exception) {
				// Handle all other "generic" exceptions
				string errorPage = generateErrorPage((int) HttpStatusCode.InternalServerError);
				SendHttpResponse(response, HttpStatusCode.InternalServerError, "text/html", errorPage);
			}
		}

		private void SendXmlErrorResponse(HttpResponse response, RESTException e)
		{
			response.StatusCode = (int) e.Code;
			response.StatusText = e.Code.ToString();
			if (e.Description!=null)
			{
				response.AddHeader("Content-Type", "text/xml");
				string data = "<?xml version=\"1.0\" encoding=\"UTF-8\"?><error><error-string>" + e.Description + "</error-string></error>";
				response.ResponseBody = Utf8StringNoBOM(data);
			}
			response.PushResponse();
		}

		private static void SendHttpResponse(HttpResponse response, HttpStatusCode code, string ctype, string data)
		{
			response.StatusCode = (int) code;
			response.StatusText = code.ToString();
			if (data != null)
			{
				if (ctype != null)
				{
					response.AddHeader("Content-Type", ctype);
				}
				response.ResponseBody = Utf8StringNoBOM(data);
			}
			response.PushResponse();
		}

		private static string generateErrorPage(int p)
		{
			return "<html><head><title>Error " + p + "</title></head><body><h1>HTTP Error " + p + "</h1></body></html>";
		}

		private static byte[] Utf8StringNoBOM(string data)
		{
			byte[] rawData = Encoding.UTF8.GetBytes(data);
			if (rawData.Length!=0 && rawData[0]==0xef)
			{
				// Remove UTF-8 byte order marker (BOM) because some clients do not handle it properly
				byte[] newData = new byte[rawData.Length-3];
				System.Buffer.BlockCopy(rawData, 3, newData, 0, rawData.Length-3); 
				return newData;
			}
			return rawData;
		}

		public static string XmlToString(XmlDocument xmlDocument)
		{
			MemoryStream ms = new MemoryStream();
			XmlWriterSettings settings = new XmlWriterSettings();
			settings.Encoding = Encoding.UTF8;
			XmlWriter tw = XmlWriter.Create(ms);
			
			xmlDocument.Save(tw);

			byte[] data = ms.ToArray();

			return Encoding.UTF8.GetString(data, 0, data.Length);
		}


		// Serialize an object as an XML string
		protected static string XmlToString(XmlSerializer ser, object o)
		{
			MemoryStream ms = new MemoryStream();
			XmlWriterSettings settings = new XmlWriterSettings();
			XmlWriter tw;
			XmlSerializerNamespaces xmlnsEmpty = new XmlSerializerNamespaces();
			xmlnsEmpty.Add("", "");
			settings.Encoding = Encoding.UTF8;
			tw = XmlWriter.Create(ms);
			ser.Serialize(tw, o, xmlnsEmpty);
			
			byte[] data = ms.ToArray();

			return Encoding.UTF8.GetString(data, 0, data.Length);
		}
	}
}
