using VellaLio.Taxes.X509Certificate;
using VellaLio.Taxes.Xades;
using System;
using System.Linq;
using System.Numerics;
using System.Security.Cryptography;
using System.Security.Cryptography.Xml;
using System.Security.Cryptography.X509Certificates;
using System.Xml;

/// <summary>
/// Namespace con todas las operaciones para la firma y verificación XADES del documento
/// </summary>
namespace VellaLio.Taxes.Xades;

/// <summary>
/// Utilidades diversas para el tratamiento de documentos XADES
/// </summary>
public static class XadesUtils
{
    /// <summary>Digest method of the signature references (SHA-256), named by VerifactuFirma.</summary>
    public const string XMLSIGN_SHA256_URI = SignedXml.XmlDsigSHA256Url;

    /// <summary>Fragments (from the '#') of the digest method URIs that TicketBaiFirma tells apart.</summary>
    public const string HashAlgorithmSHA1 = "#sha1";
    public const string HashAlgorithmSHA256 = "#sha256";
    public const string HashAlgorithmSHA512 = "#sha512";

        /// <summary>
        /// Convierte un número de serie en hexadecimal a BigInt, para el elemento en el KeyInfo
        /// </summary>
        /// <param name="serialNumberBigInteger">Número de serie en hexadecimal</param>
        /// <returns>Número de serie en decimal</returns>
        public static string ConvertSerialNumberToBigInt(string serialNumberBigInteger)
        {
            if (BigInteger.TryParse(serialNumberBigInteger,
                        System.Globalization.NumberStyles.HexNumber,
                        System.Globalization.CultureInfo.InvariantCulture,
                        out var value
                ))
            {
                return value.ToString(System.Globalization.CultureInfo.InvariantCulture);

            }
            return serialNumberBigInteger;
        }

        /// <summary>
        /// Asigna el prefijo a un nodo del XML y a todos los hijos de manera recursiva.
        /// </summary>
        /// <param name="element">Elemento donde se colocara el perfijo.</param>
        /// <param name="prefix">Prefijo que añadiremos.</param>
        public static void AssignPrefixToXmlElementTree(XmlElement? element, string prefix)
        {
            if (element == null)
            {
                return;
            }

            if (string.IsNullOrWhiteSpace(prefix))
            {
                return;
            }

            if (string.IsNullOrWhiteSpace(element.Prefix)) // Con Ids porque, si se comprueba e atributo Id ya tiene prefijo.
            {
                element.Prefix = prefix;
            }

            foreach (var child in element.ChildNodes)
            {
                AssignPrefixToXmlElementTree(child as XmlElement, prefix);
            }
        }

        /// <summary>
        /// Reemplaza el contenido en el nodo SignatureValue.
        /// </summary>
        /// <param name="prefix">Prefijo a replazar.</param>
        /// <param name="signature">Firma.</param>
        /// <param name="newValue">Nuevo contenido.</param>
        public static void ReplaceSignature(string? prefix, XmlElement signature, string? newValue)
        {
            string prefixSignatureNode = prefix + ":SignatureValue";
            XmlNodeList elementsByTagName = signature.GetElementsByTagName(prefixSignatureNode);

            if (elementsByTagName == null || elementsByTagName.Count == 0)
            {
                return;
            }

            XmlNode xmlNode = elementsByTagName[0];

            if (xmlNode == null)
            {
                return;
            }

            xmlNode.InnerXml = newValue;
        }

        /// <summary>
        /// Obtiene el nombre del algoritmo de firma asociado a un certificado RSA.
        /// </summary>
        /// <remarks>Si no se puede determinar un algoritmo de firma para el tamaño de clave RSA
        /// proporcionado, el método devuelve una cadena vacía.</remarks>
        /// <param name="rsa">El certificado RSA para el que se va a recuperar el algoritmo de firma XML.</param>
        /// <returns>Una cadena que representa el identificador URI del algoritmo de firma XML correspondiente al tamaño de
        /// clave RSA del certificado; devuelve "", si no puede ser determinado ya que no se usa un algoritmo que no esta soportado.</returns>
        public static string GetAlgorithmNameSignatureXML(RSA rsa)
        {

            var keySize = rsa.KeySize;
            switch (keySize)
            {
                case 4096:
                    return SignedXml.XmlDsigRSASHA512Url;
                case 3072:
                    return SignedXml.XmlDsigRSASHA384Url;
                case 2048:
                    return SignedXml.XmlDsigRSASHA256Url;
            }

            return "";
        }

        /// <summary>
        /// Comprueba que la firma de un XML es correcta.
        /// </summary>
        /// <param name="prefix">Prefijo usado en las etiquetas.</param>
        /// <param name="xmlDoc">Documento.</param>
        /// <returns>True si todo correcto, False si la firma tiene errores.</returns>
        /// <exception cref="ArgumentException">XML a verificar null.</exception>
        /// <exception cref="CryptographicException">No se pueden comprobar las firmas.</exception>
        public static bool VerifyXml(string? prefix, XmlDocument xmlDoc)
        {
            // Comprobar los argumentos.
            if (null == xmlDoc)
            {
                throw new ArgumentException(null, nameof(xmlDoc));
            }

            string tagSingature = "Signature";
            if (!string.IsNullOrEmpty(prefix))
            {
                tagSingature = prefix + ':' + tagSingature;
            }

            // Crear un objeto SignedXml con deteccion de cifrado si es necesario.
            SignedXml signedXml = new(xmlDoc);

            // Buscar un nodo firmado.
            XmlNodeList nodeList = xmlDoc.GetElementsByTagName(tagSingature);

            if (nodeList.Count <= 0)
            {
                throw new CryptographicException("La firma es obligatoria pero esta no aparece en el documento");
            }

            if (nodeList.Count >= 2)
            {
                throw new CryptographicException("No se puede tener mas de una firma, son solo codigos EMBBEDED");
            }

            // Cargar el primer nodo <signature> embedded.
            if (nodeList[0] is not XmlElement signatureElement)
            {
                throw new CryptographicException("La firma es obligatoria pero esta no aparece en el documento");
            }

            signedXml.LoadXml(signatureElement);

            // Comprobar la firma y devolver el resultado.
            return signedXml.CheckSignature();
        }

        /// <summary>
        ///  Comprueba que la firma de un XML es correcta con una clave salvada previamente.
        /// </summary>
        /// <param name="signatureNodeName">Nodo donde se encuentra la firma.</param>
        /// <param name="xmlDoc">Documento.</param>
        /// <param name="key">Clave con la que se salvo la firma previamente.</param>
        /// <returns>True si todo correcto, False si la firma tiene errores.</returns>
        /// <exception cref="ArgumentException"> XML o clave publica no establecida.</exception>
        /// <exception cref="CryptographicException">No se pueden comprobar las firmas.</exception>
        public static bool VerifyXmlWithExternalkey(string signatureNodeName, XmlDocument xmlDoc, RSA key)
        {
            // Comprobar los argumentos.
            if (null == xmlDoc)
            {
                throw new ArgumentException(null, nameof(xmlDoc));
            }

            if (null == key)
            {
                throw new ArgumentException(null, nameof(key));
            }

            // Crear un objeto SignedXml con deteccion de cifrado si es necesario.
            SignedXml signedXml = new(xmlDoc);

            // Buscar un nodo firmado.
            XmlNodeList? nodeList = xmlDoc.GetElementsByTagName(signatureNodeName);

            if (nodeList == null || nodeList.Count <= 0)
            {
                throw new CryptographicException("La firma es obligatoria pero esta no aparece en el documento");
            }

            if (nodeList.Count >= 2)
            {
                throw new CryptographicException("No se puede tener mas de una firma, son solo codigos EMBBEDED");
            }

            // Cargar el primer nodo <signature> embedded.
            if (nodeList[0] is not XmlElement signatureElement)
            {
                throw new CryptographicException("La firma es obligatoria pero esta no aparece en el documento");
            }

            signedXml.LoadXml(signatureElement);

            // Comprobar la firma y devolver el resultado.
            return signedXml.CheckSignature(key);
        }
}
