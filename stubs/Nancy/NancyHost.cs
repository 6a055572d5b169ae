// Stand-in for Nancy's self host: serves HTTP through HttpListener on the given base URIs and
// answers with the status code the engine gives.
using System;
using System.Collections.Generic;
using System.Net;
using System.Threading;
using Nancy.Bootstrapper;

namespace Nancy.Hosting.Self
{
    public class NancyHost : IDisposable
    {
        private readonly INancyBootstrapper _bootstrapper;
        private readonly Uri[] _baseUris;
        private HttpListener _listener;
        private INancyEngine _engine;
        private Thread _loop;

        public NancyHost(INancyBootstrapper bootstrapper, params Uri[] baseUris)
        {
            _bootstrapper = bootstrapper;
            _baseUris = baseUris;
        }

        public void Start()
        {
            _bootstrapper.Initialise();
            _engine = _bootstrapper.GetEngine();
            _listener = new HttpListener();
            foreach (var uri in _baseUris)
            {
                // As the host's default configuration does, localhost listens on every address (+).
                var prefix = uri.IsLoopback && uri.Host == "localhost" ? uri.ToString().Replace("//localhost:", "//+:") : uri.ToString();
                _listener.Prefixes.Add(prefix.EndsWith("/") ? prefix : prefix + "/");
            }
            _listener.Start();
            _loop = new Thread(Serve) { IsBackground = true, Name = "NancyHost" };
            _loop.Start();
        }

        private void Serve()
        {
            while (_listener != null && _listener.IsListening)
            {
                HttpListenerContext http;
                try { http = _listener.GetContext(); }
                catch (HttpListenerException) { return; }
                catch (ObjectDisposedException) { return; }
                catch (InvalidOperationException) { return; }
                ThreadPool.QueueUserWorkItem(_ => Answer(http));
            }
        }

        private void Answer(HttpListenerContext http)
        {
            try
            {
                var headers = new Dictionary<string, string>();
                foreach (string name in http.Request.Headers.AllKeys)
                    headers[name] = http.Request.Headers[name];
                // Unlike Nancy's self host, this stub does not pass the request body to the
                // engine, and it sends back only the status code; the response's headers, cookies
                // and body are never written.
                var request = new Request(http.Request.HttpMethod, new Url(http.Request.Url), new RequestHeaders(headers), http.Request.RemoteEndPoint.Address.ToString());
                var context = _engine.HandleRequest(request);
                http.Response.StatusCode = (int)context.Response.StatusCode;
            }
            catch (Exception)
            {
                http.Response.StatusCode = 500;
            }
            try { http.Response.Close(); } catch (HttpListenerException) { } catch (ObjectDisposedException) { }
        }

        public void Stop()
        {
            var listener = _listener;
            _listener = null;
            if (listener != null)
            {
                try { listener.Stop(); listener.Close(); } catch (ObjectDisposedException) { }
            }
            if (_loop != null)
                _loop.Join(5000);
        }

        public void Dispose()
        {
            Stop();
        }
    }
}
