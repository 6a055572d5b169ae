/*
 * Serialises an object to XML and signs it in place with an enveloped XAdES signature built on
 * System.Security.Cryptography.Xml. Firmar serialises the object, hands the document to
 * SignWithXAdES_Enveloped and turns any exception into an error result. SignWithXAdES_Enveloped
 * adds three references (the whole document, KeyInfo and the signed properties) and builds the
 * xades:QualifyingProperties tree with the signing time, certificate digest, policy and
 * data-object format. It then signs, prefixes the result with ds and signs again, and appends the
 * Signature element to the document root. ComputeHashFingerPrint supplies the base64 certificate
 * digest, and all Ids in one signature share a single Guid so that the references resolve.
 */
using System;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Security.Cryptography.Xml;
using System.Xml;
using VellaLio.Infrastructure;
using VellaLio.Taxes.Xades;

namespace VellaLio.Taxes.TicketBAI
{
    public static class TicketBaiFirma
    {
        #region Constantes
        /// <summary>
        /// These are the URIs written into the signature: the XML-DSig namespace, the XAdES 1.3.2
        /// namespace, the Type that marks a reference as targeting SignedProperties, and the
        /// CommitmentTypeIndication identifier. DsPrefix is the prefix forced onto the finished
        /// Signature element.
        /// </summary>
        public const string DsNamespaceUrl = @"http://www.w3.org/2000/09/xmldsig#";
        public const string XadesNamespaceUrl = @"http://uri.etsi.org/01903/v1.3.2#";
        public const string XmlDsigSignatureProperties = @"http://uri.etsi.org/01903#SignedProperties";
        public const string XadesProofOfOrigin = @"http://uri.etsi.org/01903/v1.2.2#ProofOfOrigin";
        public const string XadesPrefix = @"xades";
        public const string DsPrefix = @"ds";
        #endregion

        #region Mensajes
        /// <summary>
        /// The properties below are expression-bodied, so each access builds a new Message.
        /// ErrorAlFirmar appends its argument directly after the resource text, with no separator.
        /// </summary>
        public static Message ExcepcionFirmando(Exception ex)
            => Message.NewExceptionError(Resources.Excepcion_firmando, ex);

        public static Message MensajeVacio
            => Message.NewUserError(Resources.Error, Resources.Mensaje_vacio);

        public static Message CertificadoNoValido
            => Message.NewUserError(Resources.Error_Firmando, Resources.Certificado_no_valido);

        public static Message ErrorAlFirmar(string s)
            => Message.NewUserError(Resources.Error_Firmando, Resources.Error_al_firmar + s);
        #endregion

        #region Firma
        /// <summary>
        /// Serializa el objeto a XML y lo firma con XAdES enveloped.
        /// </summary>
        /// <param name="objetoSerializable">objeto serializable</param>
        public static Result<XmlDocument> Firmar<T>
        (
            T objetoSerializable,
            X509Certificate2 certificado,
            DateTimeOffset generationDateTimeOffset,
            string policyHash,
            string policyHashAlgorithm,
            string policyIdentifier
            )
        {
            // Serialisation errors are returned unchanged. r.Value is the document that is later
            // signed in place, so r is also the success result.
            var r = XmlUtils.ObjectToXmlDocument(objetoSerializable);
            if (r.HasErrors) return r;

            var xdoc = r.Value;

            // Without a root element there is nowhere to append the Signature.
            if (xdoc.DocumentElement == null) return new ResultBuilder<XmlDocument>().Add(MensajeVacio);

            // Exceptions from the element-building steps, including any from
            // ComputeHashFingerPrint, are caught here and reported through ExcepcionFirmando
            // instead of propagating.
            try
            {
                var resultadoFirma =
                    SignWithXAdES_Enveloped(certificado, xdoc, generationDateTimeOffset, policyHash, policyHashAlgorithm, policyIdentifier);

                // Only the errors are kept. On success the returned Signature element is not
                // needed, because it has already been appended to xdoc.
                if (resultadoFirma.HasErrors)
                    return resultadoFirma.ToNoValueResult<XmlDocument>();
            }
            catch (Exception ex)
            {
                return new ResultBuilder<XmlDocument>().Add(ExcepcionFirmando(ex));
            }

            return r;
        }

        #region Aux. SignWithXAdES_Enveloped
        /// <summary>
        /// Builds, computes and appends the enveloped signature for xmlDocument. It returns an
        /// error result for a missing root, a certificate with no RSA private key, an unsupported
        /// key, or a failure during either ComputeSignature call. Exceptions thrown while building
        /// elements are not caught here, so callers other than Firmar must handle them.
        /// </summary>
        public static Result<XmlElement> SignWithXAdES_Enveloped(X509Certificate2 signingCertificate, XmlDocument xmlDocument,
        DateTimeOffset generationDateTimeOffset, string policyHash, string policyHashAlgorithm, string policyIdentifier)
        {

            #region Preconditions
            if (xmlDocument.DocumentElement == null) return new ResultBuilder<XmlElement>().Add(MensajeVacio);
            var signedXml = new SignedXmlEX(xmlDocument);        //SignedXml firmado Xades
            // GetRSAPrivateKey returns null when the certificate has no usable RSA private key,
            // for example when it was loaded without its key.
            var key = signingCertificate.GetRSAPrivateKey();//obtenemos la clave privada
            if (key == null) return new ResultBuilder<XmlElement>().Add(CertificadoNoValido);
            signedXml.SigningKey = key;
            // The same SHA-256 URI is used for all three reference digests and for the certificate
            // digest.
            const string strHashAlgorithm = "http://www.w3.org/2001/04/xmlenc#sha256";
            // The SignatureMethod URI is derived from the key. An empty result is treated as an
            // invalid certificate.
            var strSigningMethod = XadesUtils.GetAlgorithmNameSignatureXML(key);//valor del atributo Algorithm del SignatureMethod de la signature
            if (strSigningMethod == "") return new ResultBuilder<XmlElement>().Add(CertificadoNoValido);
            #endregion

            // One Guid is shared by the Ids below, so the Uri fragments and the DataObjectFormat
            // ObjectReference point at elements of this same signature. For example, Guid g gives
            // Signature-g, Comprobante-g, KeyInfo-g and Reference-g.
            var identificador = Guid.NewGuid();

            #region Firma y Atributos
            string idSignature = $@"Signature-{identificador}";
            // Por defecto es http://www.w3.org/2001/04/xmldsig-more#rsa-sha256 ó http://www.w3.org/2000/09/xmldsig#rsa-sha1, pero el Gobierno Vasco sólo admite rsa-sha256
            signedXml.Signature.Id = idSignature;
            var signedInfo = signedXml.SignedInfo;
            if (signedInfo == null) return new ResultBuilder<XmlElement>().Add(CertificadoNoValido);
            signedInfo.SignatureMethod = strSigningMethod;
            // Canonical XML 1.0 without comments is applied to SignedInfo before it is signed.
            signedInfo.CanonicalizationMethod = SignedXml.XmlDsigCanonicalizationUrl;

            // Reference:  'comprobante'
            string referenceComprobanteID = $@"Comprobante-{identificador}";
            // Uri "" selects the whole document. The enveloped transform leaves the Signature
            // element out of the digest, so appending it to the root afterwards does not change
            // this value. DataObjectFormat refers to this reference through its Id.
            var reference1 = new Reference
            {
                Id = referenceComprobanteID,
                Uri = "",
                DigestMethod = strHashAlgorithm
            };
            // Añadimos la transformada XmlDsigEnvelopedSignatureTransform
            reference1.AddTransform(new XmlDsigEnvelopedSignatureTransform());
            signedXml.AddReference(reference1);

            // Reference: "KeyInfo"
            string tagKeyInfoIDReference = $@"KeyInfo-{identificador}";
            // Signs the KeyInfo element by its Id, which binds the certificate and public key to
            // the signature.
            var reference3 = new Reference
            {
                Id = "ReferenceKeyInfo",
                Uri = $@"#{tagKeyInfoIDReference}",
                DigestMethod = strHashAlgorithm
            };
            signedXml.AddReference(reference3);

            // Reference: SignedProperties
            string tagSignedPropertiesReferenceID = $@"Reference-{identificador}";
            // The Type marks this as the XAdES signed-properties reference. Its Uri targets the
            // xades:SignedProperties element created below with Id Reference-g, so that element
            // must exist when ComputeSignature resolves references.
            var reference2 = new Reference
            {
                Type = XmlDsigSignatureProperties,
                Uri = $@"#{tagSignedPropertiesReferenceID}",
                DigestMethod = strHashAlgorithm
            };
            signedXml.AddReference(reference2);
 
            // KeyInfo carries the certificate (X509Data) and the public modulus and exponent
            // (RSAKeyValue). Its Id is the one reference3 points to.
            var keyInfo = new KeyInfo {Id = tagKeyInfoIDReference};

            var clause = new KeyInfoX509Data(signingCertificate);
            keyInfo.AddClause(clause);

            // Add clause to KeyValue
            var keyClause = new RSAKeyValue(key);
            keyInfo.AddClause(keyClause);
            signedXml.KeyInfo = keyInfo;
            #endregion

            // Creamos el elemento ds:Object (Esto en XADES-EPES es todo el objeto <xades:QualifyingProperties>)
            var xmlObject = xmlDocument.CreateElement("Object", DsNamespaceUrl);

            #region 1/4 SignatureProperties
            // QualifyingProperties points back at the Signature through Target="#Signature-g". Its
            // own Id uses a second, separate Guid.
            var signatureProperties = xmlDocument.CreateElement("xades", "QualifyingProperties", XadesNamespaceUrl);

            // Asignamos el id al SignatureProperties
            signatureProperties.SetAttribute("Id", $"SignedProperties-{Guid.NewGuid().ToString()}");
            signatureProperties.SetAttribute("Target",$"#{idSignature}");
            xmlObject.AppendChild(signatureProperties);

            // reference2 digests everything under SignedProperties, so changing these elements
            // after ComputeSignature would make verification fail.
            var signedProperties = xmlDocument.CreateElement("xades", "SignedProperties", XadesNamespaceUrl);
            signedProperties.SetAttribute("Id", tagSignedPropertiesReferenceID);
            signatureProperties.AppendChild(signedProperties);

            var signedSignatureProperties = xmlDocument.CreateElement("xades", "SignedSignatureProperties", XadesNamespaceUrl);
            signedProperties.AppendChild(signedSignatureProperties);

            var signedSignaturePropertiesSigningTime = xmlDocument.CreateElement("xades", "SigningTime", XadesNamespaceUrl);
            // The signing time is the caller's generation time, not the current clock, formatted
            // by ToTicketBaiDatetimeStringISO8601.
            signedSignaturePropertiesSigningTime.InnerText = generationDateTimeOffset.ToTicketBaiDatetimeStringISO8601();

            signedSignatureProperties.AppendChild(signedSignaturePropertiesSigningTime);

            var signedSignatureSigningCertificate = xmlDocument.CreateElement("xades", "SigningCertificate", XadesNamespaceUrl);

            signedSignatureProperties.AppendChild(signedSignatureSigningCertificate);

            var signedSignatureSigningCertificateCert = xmlDocument.CreateElement("xades", "Cert", XadesNamespaceUrl);

            signedSignatureSigningCertificate.AppendChild(signedSignatureSigningCertificateCert);

            // CertDigest holds the algorithm URI and the base64 digest of the certificate's raw
            // DER bytes.
            var signedSignatureSigningCertificateCertDigest = xmlDocument.CreateElement("xades", "CertDigest", XadesNamespaceUrl);
            signedSignatureSigningCertificateCert.AppendChild(signedSignatureSigningCertificateCertDigest);

            var signedSignatureSigningCertificateCertDigestDigestAlgorithm = xmlDocument.CreateElement("DigestMethod", DsNamespaceUrl);
            var digestMethodAlgorithmAttribute = xmlDocument.CreateAttribute("Algorithm");
            digestMethodAlgorithmAttribute.InnerText = strHashAlgorithm;
            signedSignatureSigningCertificateCertDigestDigestAlgorithm.Attributes.Append(digestMethodAlgorithmAttribute);
            signedSignatureSigningCertificateCertDigest.AppendChild(signedSignatureSigningCertificateCertDigestDigestAlgorithm);

            // Hash del certificado
            var signedSignatureSigningCertificateCertDigestCertDigestValue = xmlDocument.CreateElement("DigestValue", DsNamespaceUrl);
            // If hashing throws, ComputeHashFingerPrint returns an empty string, so DigestValue is
            // left empty instead of the signature failing.
            signedSignatureSigningCertificateCertDigestCertDigestValue.InnerText = ComputeHashFingerPrint(signingCertificate, strHashAlgorithm);
            signedSignatureSigningCertificateCertDigest.AppendChild(signedSignatureSigningCertificateCertDigestCertDigestValue);

            var signedSignatureSigningCertificateIssuerSerial = xmlDocument.CreateElement("xades", "IssuerSerial", XadesNamespaceUrl);
            signedSignatureSigningCertificateCert.AppendChild(signedSignatureSigningCertificateIssuerSerial);

            var signedSignatureSigningCertificateIssuerSerialIssuerName = xmlDocument.CreateElement("X509IssuerName", DsNamespaceUrl);
            signedSignatureSigningCertificateIssuerSerialIssuerName.InnerText = signingCertificate.Issuer;
            signedSignatureSigningCertificateIssuerSerial.AppendChild(signedSignatureSigningCertificateIssuerSerialIssuerName);

            var signedSignatureSigningCertificateIssuerSerialSerialNumber = xmlDocument.CreateElement("X509SerialNumber", DsNamespaceUrl);
            // X509Certificate2.SerialNumber is a hexadecimal string. It passes through
            // ConvertSerialNumberToBigInt before being written.
            signedSignatureSigningCertificateIssuerSerialSerialNumber.InnerText = XadesUtils.ConvertSerialNumberToBigInt(signingCertificate.SerialNumber);
            signedSignatureSigningCertificateIssuerSerial.AppendChild(signedSignatureSigningCertificateIssuerSerialSerialNumber);

            // SignaturePolicyIdentifier
            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSignaturePolicyId = xmlDocument.CreateElement("xades", "SignaturePolicyIdentifier", XadesNamespaceUrl);
            // The policy block is nested as SignaturePolicyIdentifier > SignaturePolicyId >
            // SigPolicyId (Identifier, Description) plus SigPolicyHash (DigestMethod,
            // DigestValue).
            signedSignatureProperties.AppendChild(xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSignaturePolicyId);

            //*** Xades Signature Policy Id ***
            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSignaturePolicyId_XadesSigPolicyId =
            xmlDocument.CreateElement("xades", "SignaturePolicyId", XadesNamespaceUrl);

            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSignaturePolicyId.AppendChild(
            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSignaturePolicyId_XadesSigPolicyId);

            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId =
                xmlDocument.CreateElement("xades", "SigPolicyId", XadesNamespaceUrl);

            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSignaturePolicyId_XadesSigPolicyId.AppendChild(
                xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId);

            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId_XadesIdentifier =
                xmlDocument.CreateElement("xades", "Identifier", XadesNamespaceUrl);

            // The policy identifier, hash algorithm and hash come from the caller and are written
            // verbatim. Nothing is hashed here, so the caller must supply the finished digest
            // value.
            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId_XadesIdentifier.InnerText = policyIdentifier;

            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId.AppendChild(
                xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId_XadesIdentifier);

            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId_XadesDescription =
            xmlDocument.CreateElement("xades", "Description", XadesNamespaceUrl);
            //El valor del campo Description es vacío.
            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId_XadesDescription.InnerText = "";

            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId.AppendChild(
                xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_XadesSigPolicyId_XadesDescription);

            //*** Xades Sig Policy Hash ***
            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash =
            xmlDocument.CreateElement("xades", "SigPolicyHash", XadesNamespaceUrl);

            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSignaturePolicyId_XadesSigPolicyId.AppendChild(
                xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash);

            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestMethod =
            xmlDocument.CreateElement(DsPrefix, "DigestMethod", DsNamespaceUrl);

            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestMethod_Algorithm =
            xmlDocument.CreateAttribute("Algorithm");
            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestMethod_Algorithm.InnerText = policyHashAlgorithm;

            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestMethod.Attributes.Append(
                xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestMethod_Algorithm);
            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash.AppendChild(
                xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestMethod);

            var xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestValue =
            xmlDocument.CreateElement(DsPrefix, "DigestValue", DsNamespaceUrl);
            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestValue.InnerText = policyHash;
            xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash.AppendChild(
                xades_SignedProperties_XadesSignedSignatureProperties_XadesSignaturePolicyIdentifier_XadesSigPolicyHash_DigestValue);
            #endregion

            #region 2/4 SignedDataObjectProperties

            // SignedDataObjectProperties goes after SignedSignatureProperties inside
            // SignedProperties, so it is covered by the same reference2 digest.
            var signatureDataObject = xmlDocument.CreateElement("xades", "SignedDataObjectProperties", XadesNamespaceUrl);
            signedProperties.AppendChild(signatureDataObject);

            var signatureContent = xmlDocument.CreateElement("xades", "DataObjectFormat", XadesNamespaceUrl);
            signatureDataObject.AppendChild(signatureContent);
            // The ObjectReference is "#" followed by reference1's Id (Comprobante-g). It describes
            // the signed document as text/xml.
            signatureContent.SetAttribute("ObjectReference", $"#{referenceComprobanteID}");

            var signatureContentDescription = xmlDocument.CreateElement("xades", "Description", XadesNamespaceUrl);
            signatureContentDescription.InnerText = "Comprobante";
            signatureContent.AppendChild(signatureContentDescription);
           
            var signatureContentMimeType = xmlDocument.CreateElement("xades", "MimeType", XadesNamespaceUrl);
            signatureContentMimeType.InnerText = "text/xml";
            signatureContent.AppendChild(signatureContentMimeType);
            #endregion

            #region 3/4 CommitmentTypeIndication
            // Declares proof of origin. AllSignedDataObjects applies it to every signed reference
            // instead of listing them.
            var commitmentTypeIndication = xmlDocument.CreateElement("xades", "CommitmentTypeIndication", XadesNamespaceUrl);
            signatureDataObject.AppendChild(commitmentTypeIndication);

            var commitmentTypeId = xmlDocument.CreateElement("xades", "CommitmentTypeId", XadesNamespaceUrl);
            commitmentTypeIndication.AppendChild(commitmentTypeId);

            var commitmentTypeIdIdentifier = xmlDocument.CreateElement("xades", "Identifier", XadesNamespaceUrl);
            commitmentTypeIdIdentifier.InnerText = XadesProofOfOrigin;
            commitmentTypeId.AppendChild(commitmentTypeIdIdentifier);

            var allSignedDataObjects = xmlDocument.CreateElement("xades", "AllSignedDataObjects", XadesNamespaceUrl);
            commitmentTypeIndication.AppendChild(allSignedDataObjects);
            #endregion

            #region 4/4 Añadimos un DatObject con todo dentro
            // Añadimos el elemento ds:Object con xades todo dentro
            // all we want to have signed - crear una lista de nodos con los que quieres que el objeto firmado tenga un valor signado de hash
            var nodeList = signatureProperties.SelectNodes("/");

            // The DataObject takes the nodes that "/" selects from the QualifyingProperties tree
            // and is added as a ds:Object with Id DataObject_XAdEs-Prop_g. If SelectNodes returns
            // null, no object is added.
            if (nodeList != null)
            {
                var objeto = new DataObject();
                objeto.Data = nodeList;        // Añadimos a la lista todo el objeto

                string STR_DATAOBJECTFORMAT0_ID = $@"DataObject_XAdEs-Prop_{identificador}";

                objeto.Id = STR_DATAOBJECTFORMAT0_ID;
                signedXml.AddObject(objeto);        // Añadimos el Objeto
            }
            #endregion

            // The prefix is set to "ds" here, so the prefixing branch below always runs.
            signedXml.SignaturePrefix = DsPrefix;

            try
            {
                // First pass: digests the three references and signs SignedInfo. A failure becomes
                // an ErrorAlFirmar result instead of an exception.
                signedXml.ComputeSignature();//realizamos la firma.  
            }
            catch (Exception ex)
            {
               return ErrorAlFirmar("signedXml.ComputeSignature()" + ex.Message).ToResult<XmlElement>();
            }

            // Esta linea de debajo realiza un traspaso de espacio de nombres para permitir el uso del prefijo y máxima compatibilidad
            var xmlElement = signedXml.GetXml(); // re-take the XML content to then update it

            // Adding a prefix changes the canonical bytes of SignedInfo, so the first
            // SignatureValue would no longer verify. The element is therefore prefixed, reloaded
            // and given a newly computed signature value.
            if (!string.IsNullOrWhiteSpace(signedXml.SignaturePrefix))
            {
                // https://stackoverflow.com/questions/11205361/how-to-change-a-xmlelements-namespace-with-c

                XadesUtils.AssignPrefixToXmlElementTree(xmlElement, signedXml.SignaturePrefix); // re-load the XML content

                // now re-calculate the Signature

                signedXml.LoadXml(xmlElement);

                if (signedXml.SignedInfo == null) return ErrorAlFirmar("11 signedXml.SignedInfo == null").ToResult<XmlElement>();
                // With the references cleared, the second ComputeSignature has nothing to digest
                // again and only produces a new SignatureValue for the reloaded, prefixed
                // SignedInfo.
                signedXml.SignedInfo.References.Clear();//we don't want to integrity data protect ourselves
                try
                {
                    signedXml.ComputeSignature();
                }
                catch (Exception ex)
                {
                    return ErrorAlFirmar("22 signedXml.ComputeSignature()" + ex.Message).ToResult<XmlElement>();
                }
                if (signedXml.SignatureValue == null) return ErrorAlFirmar("signedXml.SignedInfo == null").ToResult<XmlElement>();
                // ReplaceSignature writes this base64 value into the prefixed element, overwriting
                // the first-pass value.
                var strSignature = Convert.ToBase64String(signedXml.SignatureValue);


                // re-update the XML with the new calculated signature value
                XadesUtils.ReplaceSignature(signedXml.SignaturePrefix, xmlElement, strSignature);

            }



            // GetXml builds the element in its own XmlDocument, so it must be imported before it
            // can be appended, and it becomes the last child of the root. The imported copy is
            // what lives in xmlDocument; the returned xmlElement is the detached original.
            xmlDocument.DocumentElement.AppendChild(xmlDocument.ImportNode(xmlElement, true));

            // return result

            return new ResultBuilder<XmlElement>(xmlElement);
        }

        #endregion

        /// <summary>
        /// Returns the base64 digest of the certificate's raw DER bytes, choosing the hash from the
        /// fragment of the URI n. The fragment keeps its '#', so "…xmlenc#sha256" gives "#sha256"
        /// to compare with the XadesUtils constants, and any unmatched fragment falls back to
        /// SHA-256. n must contain '#', otherwise Substring(-1) throws outside the try block.
        /// </summary>
        static string ComputeHashFingerPrint(X509Certificate2 c, string n)
        {
            string hashAlgorithm = n.Substring(n.LastIndexOf('#'));
        
            HashAlgorithm? hashAlgorithmObject;     

            switch (hashAlgorithm)
            {
                case Xades.XadesUtils.HashAlgorithmSHA1:
                    hashAlgorithmObject = System.Security.Cryptography.SHA1.Create();
                    break;

                case Xades.XadesUtils.HashAlgorithmSHA256:
                    hashAlgorithmObject = System.Security.Cryptography.SHA256.Create();
                    break;

                case Xades.XadesUtils.HashAlgorithmSHA512:
                    hashAlgorithmObject = System.Security.Cryptography.SHA512.Create();
                    break;

                default:
                    hashAlgorithmObject = System.Security.Cryptography.SHA256.Create();
                    break;

            }


            try
            {
                // Any exception while hashing returns an empty string instead of propagating.
                return Convert.ToBase64String(hashAlgorithmObject.ComputeHash(c.GetRawCertData()));
            }
            catch
            {
                return "";
            }

        }




        #endregion
    }
}
