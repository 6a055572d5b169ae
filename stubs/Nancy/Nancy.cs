// Stand-in for Nancy's request model, bootstrapper and engine: only what Back end calls.
using System;
using System.Collections.Generic;
using System.Net;
using System.Security.Claims;
using Nancy.Bootstrapper;
using Nancy.TinyIoc;

namespace Nancy
{
    public class Url
    {
        private readonly Uri _uri;
        public Url(Uri uri) { _uri = uri; }
        public string Path { get { return _uri.AbsolutePath; } }
        public override string ToString() { return _uri.ToString(); }
        public static implicit operator Uri(Url url) { return url._uri; }
    }

    public class RequestHeaders
    {
        private readonly IDictionary<string, string> _headers;
        public RequestHeaders(IDictionary<string, string> headers)
        {
            _headers = new Dictionary<string, string>(headers, StringComparer.OrdinalIgnoreCase);
        }
        /// <summary>The Authorization header, or an empty string when the request has none.</summary>
        public string Authorization
        {
            get { string value; return _headers.TryGetValue("Authorization", out value) ? value : string.Empty; }
        }
    }

    public class Request
    {
        public Request(string method, Url url, RequestHeaders headers, string ip = null)
        {
            Method = method;
            Url = url;
            Headers = headers;
            UserHostAddress = ip;
        }
        public string Method { get; private set; }
        public Url Url { get; private set; }
        public RequestHeaders Headers { get; private set; }
        /// <summary>The client's address.</summary>
        public string UserHostAddress { get; private set; }
    }

    public class Response
    {
        public HttpStatusCode StatusCode { get; set; }
    }

    public class NancyContext
    {
        public Request Request { get; set; }
        public ClaimsPrincipal CurrentUser { get; set; }
        public Response Response { get; set; }
    }

    public interface INancyEngine
    {
        NancyContext HandleRequest(Request request);
    }

    /// <summary>
    /// Runs the before-request hooks; a hook's response ends the request. With no module to route
    /// to, every other request ends 404.
    /// </summary>
    internal class NancyEngine : INancyEngine
    {
        private readonly Pipelines _pipelines;
        public NancyEngine(Pipelines pipelines) { _pipelines = pipelines; }

        public NancyContext HandleRequest(Request request)
        {
            var context = new NancyContext { Request = request };
            context.Response = _pipelines.BeforeRequest.Invoke(context) ?? new Response { StatusCode = HttpStatusCode.NotFound };
            return context;
        }
    }

    public class DefaultNancyBootstrapper : INancyBootstrapper
    {
        private Pipelines _pipelines;
        private TinyIoCContainer _container;

        public void Initialise()
        {
            _container = new TinyIoCContainer();
            _pipelines = new Pipelines();
            ApplicationStartup(_container, _pipelines);
        }

        public INancyEngine GetEngine()
        {
            if (_pipelines == null)
                throw new InvalidOperationException("Bootstrapper is not initialised. Call Initialise before GetEngine");
            return new NancyEngine(_pipelines);
        }

        protected virtual void ApplicationStartup(TinyIoCContainer container, IPipelines pipelines)
        {
        }
    }
}

namespace Nancy.Bootstrapper
{
    public interface INancyBootstrapper
    {
        void Initialise();
        INancyEngine GetEngine();
    }

    public interface IPipelines
    {
        BeforePipeline BeforeRequest { get; }
    }

    public class Pipelines : IPipelines
    {
        private readonly BeforePipeline _before = new BeforePipeline();
        public BeforePipeline BeforeRequest { get { return _before; } }
    }

    public class BeforePipeline
    {
        private readonly List<Func<NancyContext, Response>> _items = new List<Func<NancyContext, Response>>();

        public void AddItemToEndOfPipeline(Func<NancyContext, Response> item)
        {
            _items.Add(item);
        }

        /// <summary>Runs the hooks in order until one answers.</summary>
        public Response Invoke(NancyContext context)
        {
            foreach (var item in _items)
            {
                var response = item(context);
                if (response != null)
                    return response;
            }
            return null;
        }
    }
}

namespace Nancy.TinyIoc
{
    public class TinyIoCContainer
    {
        private readonly Dictionary<Type, object> _instances = new Dictionary<Type, object>();

        public void Register<RegisterType>(RegisterType instance) where RegisterType : class
        {
            _instances[typeof(RegisterType)] = instance;
        }

        /// <summary>
        /// This stub hands back only instances passed to Register and throws
        /// InvalidOperationException for any other type. TinyIoC also builds unregistered concrete
        /// classes itself and reports failures with its own resolution exception.
        /// </summary>
        public ResolveType Resolve<ResolveType>() where ResolveType : class
        {
            object instance;
            if (!_instances.TryGetValue(typeof(ResolveType), out instance))
                throw new InvalidOperationException("Unable to resolve type: " + typeof(ResolveType).FullName);
            return (ResolveType)instance;
        }
    }
}

namespace Nancy.Authentication.Stateless
{
    public class StatelessAuthenticationConfiguration
    {
        public StatelessAuthenticationConfiguration(Func<NancyContext, ClaimsPrincipal> getUserIdentity)
        {
            if (getUserIdentity == null)
                throw new ArgumentNullException("getUserIdentity");
            GetUserIdentity = getUserIdentity;
        }
        public Func<NancyContext, ClaimsPrincipal> GetUserIdentity { get; private set; }
    }

    public static class StatelessAuthentication
    {
        /// <summary>Each request's user is what the configuration gives for it.</summary>
        public static void Enable(IPipelines pipelines, StatelessAuthenticationConfiguration configuration)
        {
            if (pipelines == null) throw new ArgumentNullException("pipelines");
            if (configuration == null) throw new ArgumentNullException("configuration");
            pipelines.BeforeRequest.AddItemToEndOfPipeline(context =>
            {
                context.CurrentUser = configuration.GetUserIdentity(context);
                return null;
            });
        }
    }
}
