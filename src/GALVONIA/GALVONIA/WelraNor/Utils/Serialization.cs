// Written from its implementers (CommandListImpl, TelegramImpl, the Hermes form commands): no file of the part holds it.
using System.Xml;

namespace GALVONIA.WelraNor.Serialization
{
    /// <summary>Objects that write themselves to an XML element and read themselves back.</summary>
    public interface ISerialization
    {
        bool InitFromXmlNode(XmlElement node);
        XmlElement ToXmlNode(bool bEncodeBinToBase64);
    }
}
