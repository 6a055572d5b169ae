/*
 * Implements ICmdSerialization with Newtonsoft.Json's JsonConvert and its default settings. It
 * turns objects into JSON text and back into the requested type.
 */
using VellaLio.Taxes.Shared;

namespace VellaLio.Taxes.Renverel_Net
{
    public class CmdSerializationNewtonsoft : ICmdSerialization     
    {
        public string SerializeObject(object obj)
        {
            return Newtonsoft.Json.JsonConvert.SerializeObject(obj);
        }

        public T DeserializeObject<T>(string value)
        {
            return Newtonsoft.Json.JsonConvert.DeserializeObject<T>(value);
        }
    }
}
