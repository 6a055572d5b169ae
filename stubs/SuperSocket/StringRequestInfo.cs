// Stand-in for SuperSocket's text request: a key, the body, and the body split on spaces.
namespace SuperSocket.SocketBase.Protocol
{
    public class StringRequestInfo
    {
        public StringRequestInfo(string key, string body, string[] parameters)
        {
            Key = key;
            Body = body;
            Parameters = parameters;
        }

        public string Key { get; private set; }
        public string Body { get; private set; }
        public string[] Parameters { get; private set; }
    }
}
