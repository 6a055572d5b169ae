/*
 * Converts objects to and from XML with XmlSerializer, reads gzip-compressed XML and pulls values
 * out of XML text by tag name. Serializers are cached per type and built with the type's public
 * nested types as extra known types. The object conversions return Result values that carry a
 * message when an exception occurs. The gzip readers fall back to a default value or an empty
 * document, and tag lookups return null or an empty string when nothing matches.
 */
using System;
using System.Collections.Concurrent;
using System.IO;
using System.IO.Compression;
using System.Text;
using System.Xml;
using System.Xml.Serialization;
using VellaLio.Infrastructure;

namespace VellaLio.Taxes;

public static class XmlUtils
{
    public static Message ExcepcionObteniendoXML(Exception ex) =>
        Message.NewExceptionError("Excepción obteniendo el XML", ex);

    public static Message ExcepcionDeserializandoXML(Exception ex) =>
        Message.NewExceptionError("Excepción deserializando XML", ex);

    public static Message ErrorDeserializandoXML => Message.NewUserError("Error deserializando XML",
        "El doc deserializado es null");

    private static ConcurrentDictionary<Type, XmlSerializer> serializers = new ConcurrentDictionary<Type, XmlSerializer>();

    /// <summary>
    /// If two threads race, both may build a serializer. TryAdd keeps the first, and the other
    /// thread still returns the one it built.
    /// </summary>
    private static XmlSerializer GetSerializerFromType<T>()
    {
        var t = typeof(T);
        if (serializers.TryGetValue(t, out var serial))
            return serial;

        var nestedTypes = t.GetNestedTypes();
        var newSerial = new XmlSerializer(t, nestedTypes);
        serializers.TryAdd(t, newSerial);
        return newSerial;
    }

    public static Result<string> ObjectToXmlString<T>(T objetoSerializable)
    {
        try
        {
            var serial = GetSerializerFromType<T>();

            using (var streamMemory = new MemoryStream())
            {
                //NO COMENTAR LAS SIGUIENTES LINEAS
                var xmlWriterSettings = new XmlWriterSettings();
                var xmlTextWriter = XmlWriter.Create(streamMemory, xmlWriterSettings);
                serial.Serialize(streamMemory, objetoSerializable!);

                // The stream is rewound so that the reader starts at the beginning of the
                // serialized output.
                streamMemory.Position = 0;
                using (var sr = new StreamReader(streamMemory))
                {
                    return new ResultBuilder<string>(sr.ReadToEnd());
                }
            }
        }
        catch (Exception e)
        {
            return ExcepcionObteniendoXML(e).ToResult<string>();
        }
    }

    public static Result<XmlDocument> ObjectToXmlDocument<T>(T objetoSerializable)
    {
        try
        {
            var serial = GetSerializerFromType<T>();

            using (var streamMemory = new MemoryStream())
            {
                //NO COMENTAR LAS SIGUIENTES LINEAS
                serial.Serialize(streamMemory, objetoSerializable!);

                streamMemory.Position = 0;

                // With PreserveWhitespace off, insignificant whitespace from the serializer is
                // dropped while loading.
                var xmlDoc = new XmlDocument { PreserveWhitespace = false };
#pragma warning disable CA3075 // Esto parece un problema falso
                xmlDoc.Load(new XmlTextReader(streamMemory));
#pragma warning restore CA3075
                return new ResultBuilder<XmlDocument>(xmlDoc);
            }
        }
        catch (Exception e)
        {
            return ExcepcionObteniendoXML(e).ToResult<XmlDocument>();
        }
    }

    public static string XmlDocumentToString(XmlDocument xmlDocument)
    {
        try
        {
            return xmlDocument.OuterXml;
        }
        catch (Exception e)
        {
            // Any exception while reading OuterXml yields an empty string instead of an error.
            return "";
        }
    }

    public static Result<T> XmlDocumentToObject<T>(string stringXmlDocument)
    {
        try
        {
            var serial = GetSerializerFromType<T>();

            // The text is encoded as UTF-8 bytes before deserializing.
            using (var streamMemory = new MemoryStream(Encoding.UTF8.GetBytes(stringXmlDocument)))
            {
                var obj = serial.Deserialize(streamMemory);
                // A null object from the serializer becomes a user error rather than a success.
                if (obj is null) return ErrorDeserializandoXML.ToResult<T>();
                return new ResultBuilder<T>((T)obj);
            }
        }
        catch (Exception e)
        {
            return ExcepcionDeserializandoXML(e).ToResult<T>();
        }
    }

    /// <summary>
    /// Any failure, including corrupt gzip data, returns default. Callers cannot tell an error
    /// apart from a null result.
    /// </summary>
    public static T? XmlDocumentZipToObject<T>(this byte[] zipBytes)
    {
        try
        {
            using (var ms = new MemoryStream(zipBytes))
            using (var gzip = new GZipStream(ms, CompressionMode.Decompress))
            {
                var serial = GetSerializerFromType<T>();
                var obj = serial.Deserialize(gzip);
                return obj is null ? default(T) : (T?)obj;
            }
        }
        catch
        {
            return default(T);
        }
    }

    public static XmlDocument XmlDocumentZipToXmlDocument(this byte[] zipBytes)
    {
        try
        {
            using (var ms = new MemoryStream(zipBytes))
            using (var gzip = new GZipStream(ms, CompressionMode.Decompress))
            {
                var xmlDoc = new XmlDocument();
                xmlDoc.Load(gzip);
                return xmlDoc;
            }
        }
        catch
        {
            // On failure the result is a document with no root element.
            return new XmlDocument();
        }
    }

    /// <summary>
    /// Returns the first element with that name in document order, or null.
    /// </summary>
    public static XmlNode? GetSingleNodeByTagName(XmlDocument xmlDoc, string tagName)
    {
        var nodeTags = xmlDoc.GetElementsByTagName(tagName);
        if (nodeTags.Count > 0) return nodeTags.Item(0);
        return null;
    }

    public static string GetInnertextByTagName(XmlDocument xmlDoc, string tagName)
    {
        var nodeName = GetSingleNodeByTagName(xmlDoc, tagName);
        var str = nodeName?.InnerText;
        if (str is not null) return str;
        return "";
    }

    public static string? ExtraerValorCampo(string DocXML, string NombreCampo)
    {
        var PosicionInicial = 0;
        return ExtraerValorCampo(DocXML, NombreCampo, ref PosicionInicial);
    }

    /// <summary>
    /// A plain text search for the exact "&lt;name&gt;" form, so tags with attributes or another
    /// prefix are not matched. The raw inner text is returned without unescaping. On success,
    /// PosicionInicial moves past the closing tag. For example,
    /// "&lt;a&gt;1&lt;/a&gt;&lt;a&gt;2&lt;/a&gt;" starting at 0 returns "1" and sets the position
    /// to 8; the next call returns "2" and sets it to 16. On null the position is unchanged.
    /// </summary>
    public static string? ExtraerValorCampo(string DocXML, string NombreCampo, ref int PosicionInicial)
    {
        var CampoBuscar = "<" + NombreCampo + ">";
        var CampoCerrar = "</" + NombreCampo + ">";
        var RegistroRiva = DocXML.IndexOf(CampoBuscar, PosicionInicial);
        if (RegistroRiva < 0) return null;
        var PosIniValor = RegistroRiva + CampoBuscar.Length;
        var PosFinValor = DocXML.IndexOf(CampoCerrar, PosIniValor);

        if (PosFinValor < 0) return null;
        PosicionInicial = PosFinValor + CampoCerrar.Length;
        return DocXML.Substring(PosIniValor, PosFinValor - PosIniValor);
    }
}
