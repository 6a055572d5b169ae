/*
 * Turns an object's public properties into a JSON string, using a new JavaScriptSerializer for
 * each call.
 */
using System.Web.Script.Serialization;

namespace BDPAgent
{
    internal static class JsonSerializer
    {
        public static string SerializeToJson(object o)
        {
            var serializer = new JavaScriptSerializer();
            return serializer.Serialize(o);
        }
    }
}
