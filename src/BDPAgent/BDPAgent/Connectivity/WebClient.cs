/*
 * Sends one HTTP request whose url, method and optional JSON body are fixed at construction. It
 * records the status code and the response text in HttpResult. Submit writes the body for every
 * method except GET and then reads the response. On a WebException it still captures the status
 * code and the error body if the server answered. A new instance starts with an empty
 * NetworkResult whose Code is 0.
 */
using PriraRex.BDPInterface;
using System;
using System.IO;
using System.Net;
using System.Text;

namespace BDPAgent.Connectivity
{
    public class WebClient
    {
        readonly string _url = string.Empty;
        /// <summary>
        /// Empty by default, so a POST built with the two-argument constructor sends a zero-length
        /// body.
        /// </summary>
        readonly string _postData = string.Empty;
        readonly RequestType _requestType = RequestType.Get;

        public NetworkResult HttpResult { get; private set; }

        public WebClient()
        {
            HttpResult = new NetworkResult();
        }

        public WebClient(string url, RequestType requestType) : this()
        {
            _url = url;
            _requestType = requestType;
        }

        public WebClient(string url, RequestType requestType, string postData) : this(url, requestType)
        {
            _postData = postData;
        }

        public string Submit()
        {
            var uri = new Uri(_url);
            var request = (HttpWebRequest)WebRequest.Create(uri);

            request.Method = GetHttpMethodString();

            try
            {
                if (_requestType != RequestType.Get)
                {
                    request.ContentType = "application/json";
                    // The length is counted in UTF-8 bytes, not in characters, so it matches the
                    // bytes written below; for example "é" is one character but two bytes.
                    request.ContentLength = Encoding.UTF8.GetByteCount(_postData);

                    using (var stream = request.GetRequestStream())
                    {
                        var encoding = new UTF8Encoding();
                        var bytes = encoding.GetBytes(_postData);

                        stream.Write(bytes, 0, bytes.Length);
                    }
                }

                // GetResponse throws WebException for 4xx and 5xx statuses, so those cases land in
                // the catch block.
                using (var response = (HttpWebResponse)request.GetResponse())
                {
                    HttpResult.Code = (int)response.StatusCode;

                    using (var stream = response.GetResponseStream())
                    {
                        if (stream != null)
                        {
                            using (var reader = new StreamReader(stream, Encoding.UTF8))
                            {
                                // When the response stream is null, Message stays null and Submit
                                // returns null.
                                HttpResult.Message = reader.ReadToEnd();
                            }
                        }
                    }
                }
            }
            catch (WebException ex)
            {
                using (var errorResponse2 = ex.Response)
                {
                    var httpResponse = errorResponse2 as HttpWebResponse;
                    if (httpResponse == null)
                    {
                        // Reached when there is no HTTP response, as on a connection failure: Code
                        // stays 0, Message is unchanged, and Submit returns an empty string.
                        return string.Empty;
                    }
                    HttpResult.Code = (int)httpResponse.StatusCode;

                    using (var errorResponse = errorResponse2.GetResponseStream())
                    {
                        if (errorResponse != null)
                        {
                            // Reads the error body with StreamReader's default UTF-8 decoding.
                            HttpResult.Message = new StreamReader(errorResponse).ReadToEnd();
                        }
                    }
                }
            }

            // Exceptions other than WebException, including one from the Uri constructor,
            // propagate to the caller.
            return HttpResult.Message;
        }

        string GetHttpMethodString()
        {
            //Method should be "GET", "POST", "PUT", "DELETE",...
            switch (_requestType)
            {
                case RequestType.Get:
                    return "GET";
                case RequestType.Post:
                    return "POST";
                case RequestType.Put:
                    return "PUT";
                case RequestType.Delete:
                    return "DELETE";
                default:
                    // A value outside the enum yields null as the method.
                    return null;
            }
        }

        public enum RequestType
        {
            /// <summary>
            /// Starts at 1, so default(RequestType) is 0 and maps to no method.
            /// </summary>
            Get = 1, Post, Put, Delete
        }
    }
}
