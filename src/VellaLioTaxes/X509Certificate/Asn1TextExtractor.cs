using System;
using System.Formats.Asn1;
using System.Text;

namespace VellaLio.Taxes.X509Certificate;

///<summary>
/// Extractor de texto de bajo nivel ASN.1.
///</summary>
public static class Asn1TextExtractor
{
    ///<summary>
    /// Extrae el texto Strings y OIDs de codificaciones ASN.1 en un certificado.
    ///</summary>
    public static string GetText(byte[] rawData, AsnEncodingRules asnEncodingRules)
    {
        try
        {
            StringBuilder sb = new StringBuilder();
            var reader = new AsnReader(rawData, asnEncodingRules);

            Step(reader, sb);
            return sb.ToString();
        }
        catch
        {
            return "";
        }
    }

    private static void Step(AsnReader reader, StringBuilder sb)
    {
        while (reader.HasData)
        {
            Asn1Tag peekTag = reader.PeekTag();

            // 1. Secuencias
            if (peekTag == Asn1Tag.Sequence)
            {
                var subreader = reader.ReadSequence();
                Step(subreader, sb);
            }
            // 2. Object Identifiers (Extracción robusta)
            else if (peekTag == Asn1Tag.ObjectIdentifier)
            {
                string oid = reader.ReadObjectIdentifier();
                sb.AppendLine(oid);
            }
            // 3. Strings tradicionales (IA5/UTF8)
            else if (peekTag.TagValue == 0x16) // IA5String incluye email y URL
            {
                string ia5 = reader.ReadCharacterString(UniversalTagNumber.IA5String);
                sb.AppendLine(ia5);
            }
            else if (peekTag.TagValue == 0x0C) // UTF8String incluye las direcciones facturación
            {
                string utf = reader.ReadCharacterString(UniversalTagNumber.UTF8String);
                sb.AppendLine(utf);
            }
            else
            {
                reader.ReadEncodedValue();
            }
        }
    }
}
