/*
 * HTTP status code and response text; Code stays 0 when no response arrived.
 */
namespace PriraRex.Interface
{
    public class NetworkResult
    {
        public int Code { get; set; }
        public string Message { get; set; }

    }
}
