/*
 * Serializes an object to XML and signs it in place with an enveloped XAdES signature from an RSA
 * certificate. Firmar serializes and wraps errors, then calls SignWithXAdES_Enveloped. That method
 * builds three references (whole document, KeyInfo, SignedProperties) and the QualifyingProperties
 * tree inside a ds:Object. It then signs and appends the Signature element under the document
 * root. Most failures come back as Result values carrying the Message factories declared here.
 */
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Security.Cryptography.Xml;
using System.Xml;
using VellaLio.Infrastructure;
using VellaLio.Taxes.Xades;

namespace VellaLio.Taxes.VeriFactu;

public static class VerifactuFirma
{
	/// <summary>
	/// Namespace URIs and prefixes for the ds: and xades: elements created during signing.
	/// </summary>
	public const string DsNamespaceUrl = "http://www.w3.org/2000/09/xmldsig#";
	public const string XadesNamespaceUrl = "http://uri.etsi.org/01903/v1.3.2#";
	public const string XmlDsigSignatureProperties = "http://uri.etsi.org/01903#SignedProperties";
	/// <summary>
	/// Written as the Identifier of CommitmentTypeId inside SignedDataObjectProperties.
	/// </summary>
	public const string XadesProofOfOrigin = "http://uri.etsi.org/01903/v1.2.2#ProofOfOrigin";

	public const string XadesPrefix = "xades";
	public const string DsPrefix = "ds";
	
	/// <summary>
	/// Turns an exception thrown while signing into an error with a fixed code, so Firmar can
	/// return it.
	/// </summary>
	public static Message ExcepcionFirmando(Exception ex)
	{
		return Message.NewExceptionError("VERIFACTU_EXCEPCION_FIRMANDO", ex);
	}

	/// <summary>
	/// Expression-bodied, so each access builds a new Message instance.
	/// </summary>
	public static Message MensajeVacio => Message.NewUserError("VERIFACTU_DOCUMENT_EMPTY_OR_INVALID", "Documento vacío o inválido");
	public static Message CertificadoNoValido => Message.NewUserError("VERIFACTU_CERTIFICADO_NO_VALIDO", "Certificado no válido");

	public static Message ErrorAlFirmar(string s)
	{
		return Message.NewUserError("VERIFACTU_ERROR_AL_FIRMAR", "Error al firmar: " + s);
	}

	/// <summary>
	/// Any object XmlUtils can serialize can be signed; the policy strings pass through unchanged
	/// into SignaturePolicyIdentifier.
	/// </summary>
	public static Result<XmlDocument> Firmar<T>(T objetoSerializable, X509Certificate2 certificado, DateTimeOffset generationDateTimeOffset,
		string policyHash,
		string policyHashAlgorithm,
		string policyIdentifier, string SignaturePolicyURLQualifier)
		
	{
		Result<XmlDocument> result = XmlUtils.ObjectToXmlDocument(objetoSerializable);
		
		if (result.HasErrors)
		{
			// Serialization errors are returned as they are, before any signing work.
			return result;
		}
		
		XmlDocument xmlDocument = result.Value;

		if (xmlDocument.DocumentElement == null)
		{
			return new ResultBuilder<XmlDocument>().Add (MensajeVacio);
		}

		try
		{			
			// The returned element is not used here; only its errors matter, because on success
			// the signature is already appended to xmlDocument, which is result.Value.
			var resultSignature = SignWithXAdES_Enveloped(certificado, xmlDocument, generationDateTimeOffset, policyHash, policyHashAlgorithm, policyIdentifier, SignaturePolicyURLQualifier);

			if (resultSignature.HasErrors)
			{
				return resultSignature.ToNoValueResult<XmlDocument>();
			}
		}
		catch (Exception e)
		{
			return new ResultBuilder<XmlDocument>().Add (ExcepcionFirmando(e));
		}

		// This is the same Result that serialization produced, whose Value now holds the document
		// with the signature under its root.
		return result;
	}
          
		/// <param name="generationDateTimeOffset">La fecha de generación se guarda para ser idéntica en el cálculo posterior de verificación y después de validarla al usarla en el Signature.Object</param>
	public static Result<XmlElement> SignWithXAdES_Enveloped(X509Certificate2 signingCertificate, XmlDocument xmlDocument, DateTimeOffset generationDateTimeOffset, 
		string policyHash,
		string policyHashAlgorithm,
		string policyIdentifier, string SignaturePolicyURLQualifier)
	{
		// Checked again because this public method can be called directly, and the Signature is
		// later appended to DocumentElement.
		if (xmlDocument.DocumentElement == null)
		{
			return new ResultBuilder<XmlElement>().Add (MensajeVacio);
		}

		SignedXmlEX signedXml = new (xmlDocument);
		

		// Null when the certificate has no RSA private key, such as an ECDSA or public-only
		// certificate; reported as an invalid certificate.
		RSA? rsa = signingCertificate.GetRSAPrivateKey();

		if (rsa == null)
		{
			return new ResultBuilder<XmlElement>().Add (CertificadoNoValido);
		}
          
		signedXml.SigningKey = rsa;

		string referenceDigestMethod = XadesUtils.XMLSIGN_SHA256_URI;          

		string algorithmNameSignatureXML = XadesUtils.GetAlgorithmNameSignatureXML(rsa);

		// An empty algorithm name from XadesUtils is treated as an unsupported key.
		if (algorithmNameSignatureXML == "")
		{
			return new ResultBuilder<XmlElement>().Add (CertificadoNoValido);
		}

		// One GUID links the Signature-, RefKeyInfo-, KeyInfoId-, Reference-SignedProperties- and
		// Object- Ids, so each reference Uri and the Id it targets agree.
		Guid guid = Guid.NewGuid();
		
		string signatureId = $"Signature-{guid}";
			
		// QualifyingProperties points back to this Id through its Target attribute, so the two
		// must stay equal.
		signedXml.Signature.Id = signatureId;
                     
		
		SignedInfo? signedInfo = signedXml.SignedInfo;

		if (signedInfo == null)
		{
			return new ResultBuilder<XmlElement>().Add (CertificadoNoValido);			
		}

		signedInfo.SignatureMethod = algorithmNameSignatureXML;
            
		signedInfo.CanonicalizationMethod = SignedXml.XmlDsigExcC14NTransformUrl;			


		string referenceKeyInfoURI = $"RefKeyInfo-{guid}";


		{			
			// Uri "" selects the whole document. The enveloped-signature transform leaves the
			// Signature element out of that digest, so appending the Signature inside the signed
			// document does not change it.
			Reference reference = new Reference {
				Id = referenceKeyInfoURI,
				Uri = "",
				DigestMethod = referenceDigestMethod
			};

			reference.AddTransform(new XmlDsigEnvelopedSignatureTransform());
					
			signedXml.AddReference(reference);
		}

		string signatureKeyInfoId = $"KeyInfoId-{guid}";
		
		{
			// Digests the KeyInfo element by its Id, binding the certificate and public key into
			// the signature; unlike the others, this reference has a fixed Id.
			Reference reference = new (){ Id = "Reference-KeyInfo", Uri=  $"#{signatureKeyInfoId}", DigestMethod = referenceDigestMethod };
            
			signedXml.AddReference (reference);
		}

		string referenceSignedPropertiesURI = $"Reference-SignedProperties-{guid}";
		
		{
			// The Type marks this reference as XAdES SignedProperties; its Uri must match the Id
			// given to xades:SignedProperties below.
			Reference reference = new () { Type = "http://uri.etsi.org/01903#SignedProperties", 
				Uri = $"#{referenceSignedPropertiesURI}", DigestMethod = referenceDigestMethod };            
			
			signedXml.AddReference (reference);
		}
		

		KeyInfo keyInfoEntity = new ();
		
		// Must equal signatureKeyInfoId, the target of the second reference.
		keyInfoEntity.Id = signatureKeyInfoId;
		
        // KeyInfo carries both the full certificate (X509Data) and the bare RSA public key
        // (RSAKeyValue).
        keyInfoEntity.AddClause(new KeyInfoX509Data(signingCertificate));
        
        keyInfoEntity.AddClause(new RSAKeyValue(rsa));
		
        signedXml.KeyInfo = keyInfoEntity;
		
		
		//Crear el nodo Signature.Object con Data 

		XmlElement xadesObject = xmlDocument.CreateElement(DsPrefix, "Object", DsNamespaceUrl);
		
		// Root of the XAdES data; its own Id uses a second, separate GUID.
		XmlElement xadesQualifyingProperties = xmlDocument.CreateElement(XadesPrefix, "QualifyingProperties", XadesNamespaceUrl);
		
		xadesQualifyingProperties.SetAttribute("Id", "QualifyingProperties-" + Guid.NewGuid().ToString());
		
		xadesQualifyingProperties.SetAttribute("Target", "#" + signatureId);
		
		xadesObject.AppendChild(xadesQualifyingProperties);
		

		// xades:SignedProperties
		XmlElement xadesSignedProperties = xmlDocument.CreateElement(XadesPrefix, "SignedProperties", XadesNamespaceUrl);

		xadesSignedProperties.SetAttribute("Id", referenceSignedPropertiesURI);
		
		xadesQualifyingProperties.AppendChild(xadesSignedProperties);

        // xades:SignedSignatureProperties
        XmlElement xadesSignedSignatureProperties = xmlDocument.CreateElement(XadesPrefix, "SignedSignatureProperties", XadesNamespaceUrl);
        
        xadesSignedProperties.AppendChild(xadesSignedSignatureProperties);

        // xades:SigningTime
        XmlElement xadesSigningTime = xmlDocument.CreateElement(XadesPrefix, "SigningTime", XadesNamespaceUrl);
			
        // Uses the yyyy-MM-ddTHH:mm:sszzz layout, so the offset is kept, ending for example in
        // +01:00.
        xadesSigningTime.InnerText = generationDateTimeOffset.ToVeriFactuDatetimeStringISO8601();

        xadesSignedSignatureProperties.AppendChild(xadesSigningTime);

        // xades:SigningCertificate
        XmlElement xadesSigningCertificate = xmlDocument.CreateElement(XadesPrefix, "SigningCertificate", XadesNamespaceUrl);
        
        xadesSignedSignatureProperties.AppendChild(xadesSigningCertificate);

        // xades:Cert
        XmlElement xadesCert = xmlDocument.CreateElement(XadesPrefix, "Cert", XadesNamespaceUrl);
        
        xadesSigningCertificate.AppendChild(xadesCert);

        // xades:CertDigest
        XmlElement xadesCertDigest = xmlDocument.CreateElement(XadesPrefix, "CertDigest", XadesNamespaceUrl);

        xadesCert.AppendChild(xadesCertDigest);

        // DigestMethod
        XmlElement xadesDigestMethod = xmlDocument.CreateElement("DigestMethod", DsNamespaceUrl);
        
        XmlAttribute xadesDigestMethodAlgorithm = xmlDocument.CreateAttribute("Algorithm");
        
        // This is the same URI the references use, and CalcularDigestValue picks its hash
        // algorithm from it.
        xadesDigestMethodAlgorithm.InnerText = referenceDigestMethod;

        xadesDigestMethod.Attributes.Append(xadesDigestMethodAlgorithm);

        xadesCertDigest.AppendChild(xadesDigestMethod);

        // DigestValue
        XmlElement xadesCertDigestValue = xmlDocument.CreateElement("DigestValue", DsNamespaceUrl);
        
        // Base64 digest of the certificate's DER bytes; an empty string means hashing failed
        // inside CalcularDigestValue.
        xadesCertDigestValue.InnerText = CalcularDigestValue(signingCertificate, referenceDigestMethod);

        xadesCertDigest.AppendChild(xadesCertDigestValue);

        // xades:IssuerSerial
        XmlElement xadesIssuerSerial = xmlDocument.CreateElement(XadesPrefix, "IssuerSerial", XadesNamespaceUrl);
        
        xadesCert.AppendChild(xadesIssuerSerial);

        // X509IssuerName
        XmlElement xadesX509IssuerName = xmlDocument.CreateElement(DsPrefix, "X509IssuerName", DsNamespaceUrl);
        
        xadesX509IssuerName.InnerText = signingCertificate.Issuer;

        xadesIssuerSerial.AppendChild(xadesX509IssuerName);

        // X509SerialNumber
        XmlElement xadesX509SerialNumber = xmlDocument.CreateElement(DsPrefix, "X509SerialNumber", DsNamespaceUrl);
        
        // X509Certificate2.SerialNumber is a hex string; XadesUtils.ConvertSerialNumberToBigInt
        // produces the text written here.
        xadesX509SerialNumber.InnerText = XadesUtils.ConvertSerialNumberToBigInt(signingCertificate.SerialNumber);

        xadesIssuerSerial.AppendChild(xadesX509SerialNumber);

        // xades:SignaturePolicyIdentifier
        XmlElement xadesSignaturePolicyIdentifier = xmlDocument.CreateElement(XadesPrefix, "SignaturePolicyIdentifier", XadesNamespaceUrl);

        xadesSignedSignatureProperties.AppendChild(xadesSignaturePolicyIdentifier);

        // xades:SignaturePolicyId
        XmlElement xadesSignaturePolicyId = xmlDocument.CreateElement(XadesPrefix, "SignaturePolicyId", XadesNamespaceUrl);
        
        xadesSignaturePolicyIdentifier.AppendChild(xadesSignaturePolicyId);

        // xades:SigPolicyId
        XmlElement xadesSigPolicyId = xmlDocument.CreateElement(XadesPrefix, "SigPolicyId", XadesNamespaceUrl);
        
        xadesSignaturePolicyId.AppendChild(xadesSigPolicyId);

        // xades:Identifier
        XmlElement xadesIdentifier = xmlDocument.CreateElement(XadesPrefix, "Identifier", XadesNamespaceUrl);
        
        xadesIdentifier.InnerText = policyIdentifier;

        xadesSigPolicyId.AppendChild(xadesIdentifier);

        // xades:Description
        XmlElement xadesDescription = xmlDocument.CreateElement(XadesPrefix, "Description", XadesNamespaceUrl);
        
        xadesDescription.InnerText = "";

        xadesSigPolicyId.AppendChild(xadesDescription);

        // xades:SigPolicyHash
        XmlElement xadesSigPolicyHash = xmlDocument.CreateElement(XadesPrefix, "SigPolicyHash", XadesNamespaceUrl);
        
        xadesSignaturePolicyId.AppendChild(xadesSigPolicyHash);

        // ds:DigestMethod
        XmlElement xadesDigestMethod2 = xmlDocument.CreateElement(DsPrefix, "DigestMethod", DsNamespaceUrl);
        
        XmlAttribute xadesDigestMethod2Algorithm = xmlDocument.CreateAttribute("Algorithm");
        
        // policyHashAlgorithm and policyHash are inserted as supplied; nothing here recomputes or
        // checks them against each other.
        xadesDigestMethod2Algorithm.InnerText = policyHashAlgorithm;

        xadesDigestMethod2.Attributes.Append(xadesDigestMethod2Algorithm);

        xadesSigPolicyHash.AppendChild(xadesDigestMethod2);

        // ds:DigestValue
        XmlElement xadesDigestValue2 = xmlDocument.CreateElement(DsPrefix, "DigestValue", DsNamespaceUrl);
        
        xadesDigestValue2.InnerText = policyHash;
        
        xadesSigPolicyHash.AppendChild(xadesDigestValue2);

        // xades:SigPolicyQualifiers
        XmlElement xadesSigPolicyQualifiers = xmlDocument.CreateElement(XadesPrefix, "SigPolicyQualifiers", XadesNamespaceUrl);
        
        xadesSignaturePolicyId.AppendChild(xadesSigPolicyQualifiers);

        // xades:SigPolicyQualifier
        XmlElement xadesSigPolicyQualifier = xmlDocument.CreateElement(XadesPrefix, "SigPolicyQualifier", XadesNamespaceUrl);
        
        xadesSigPolicyQualifiers.AppendChild(xadesSigPolicyQualifier);

        // xades:SPURI
        XmlElement xadesSPURI = xmlDocument.CreateElement(XadesPrefix, "SPURI", XadesNamespaceUrl);
        
        xadesSPURI.InnerText = SignaturePolicyURLQualifier;

        xadesSigPolicyQualifier.AppendChild(xadesSPURI);

        // xades:SignedDataObjectProperties
        XmlElement xadesSignedDataObjectProperties = xmlDocument.CreateElement(XadesPrefix, "SignedDataObjectProperties", XadesNamespaceUrl);
        
        xadesSignedProperties.AppendChild(xadesSignedDataObjectProperties);

        // xades:DataObjectFormat
        XmlElement xadesDataObjectFormat = xmlDocument.CreateElement(XadesPrefix, "DataObjectFormat", XadesNamespaceUrl);
        
        // Points at the whole-document reference and declares its format as UTF-8 XML through the
        // MimeType and Encoding children.
        xadesDataObjectFormat.SetAttribute("ObjectReference", "#" + referenceKeyInfoURI);
        
        xadesSignedDataObjectProperties.AppendChild(xadesDataObjectFormat);

        // xades:MimeType
        XmlElement xadesMimeType = xmlDocument.CreateElement(XadesPrefix, "MimeType", XadesNamespaceUrl);
        
        xadesMimeType.InnerText = "text/xml";
        
        xadesDataObjectFormat.AppendChild(xadesMimeType);

        // xades:Encoding
        XmlElement xadesEncoding = xmlDocument.CreateElement(XadesPrefix, "Encoding", XadesNamespaceUrl);
        
        xadesEncoding.InnerText = "UTF-8";
        
        xadesDataObjectFormat.AppendChild(xadesEncoding);

        // xades:CommitmentTypeIndication
        XmlElement xadesCommitmentTypeIndication = xmlDocument.CreateElement(XadesPrefix, "CommitmentTypeIndication", XadesNamespaceUrl);
        
        xadesSignedDataObjectProperties.AppendChild(xadesCommitmentTypeIndication);

        // xades:CommitmentTypeId
        XmlElement xadesCommitmentTypeId = xmlDocument.CreateElement(XadesPrefix, "CommitmentTypeId", XadesNamespaceUrl);
        
        xadesCommitmentTypeIndication.AppendChild(xadesCommitmentTypeId);

        // xades:Identifier
        XmlElement xadesCommitmentIdentifier = xmlDocument.CreateElement(XadesPrefix, "Identifier", XadesNamespaceUrl);
        
        // Declares proof of origin as the commitment, and AllSignedDataObjects applies it to every
        // signed data object.
        xadesCommitmentIdentifier.InnerText = XadesProofOfOrigin;
        
        xadesCommitmentTypeId.AppendChild(xadesCommitmentIdentifier);

        // xades:AllSignedDataObjects
        XmlElement xadesAllSignedDataObjects = xmlDocument.CreateElement(XadesPrefix, "AllSignedDataObjects", XadesNamespaceUrl);
        
        xadesCommitmentTypeIndication.AppendChild(xadesAllSignedDataObjects);

            // self::* wraps the single QualifyingProperties element in the XmlNodeList that
            // DataObject.Data expects.
            var list = xadesQualifyingProperties.SelectNodes("self::*");
            if (list != null)
            {
                // Places QualifyingProperties into the signature as a ds:Object, which is where
                // SignedProperties ends up in the output.
                var objectSignature = new DataObject
                {
                    Data = list,
                    Id = $"Object-{guid}"
                };

                signedXml.AddObject(objectSignature);
            }

            // Because this prefix is not blank, the block after the first signing re-prefixes the
            // tree and signs again.
            signedXml.SignaturePrefix = DsPrefix;

                // First pass: computes the reference digests and a SignatureValue.
                try
            {
                // Sign the Xml document
                signedXml.ComputeSignature();
            }
            catch (Exception e)
            {
                return ErrorAlFirmar("Genérica SignedXml.ComputeSignature: " + e.Message).ToResult<XmlElement>();
            }
            
            // The Signature element with its SignedInfo, SignatureValue, KeyInfo and Object.
            XmlElement xmlDigitalSignature = signedXml.GetXml();

            if (!string.IsNullOrWhiteSpace(signedXml.SignaturePrefix))
            {
                // Adding the ds prefix changes the canonical bytes of SignedInfo, so the first
                // SignatureValue would no longer match; the steps below sign again.
                XadesUtils.AssignPrefixToXmlElementTree(xmlDigitalSignature, signedXml.SignaturePrefix);

                // Reloading makes SignedInfo reflect the prefixed element before the second
                // signing.
                signedXml.LoadXml(xmlDigitalSignature);

                //Recalcular la firma
                if (signedXml.SignedInfo == null)
                {
                    return ErrorAlFirmar("Recalcular la firma: SignedXml.SignedInfo == null").ToResult<XmlElement>();
                }
                
                // With the list empty, no references are digested again. The DigestValues from the
                // first pass stay in xmlDigitalSignature, and only the new SignatureValue is taken
                // from this pass.
                signedXml.SignedInfo.References.Clear();

                try
                {
                    signedXml.ComputeSignature();
                }
                catch (Exception e)
                {
                    return ErrorAlFirmar("Recalcular la firma: signedXml.ComputeSignature() " + e.Message).ToResult<XmlElement>();
                }
                
                if (signedXml.SignatureValue == null)
                {
                    
                    return ErrorAlFirmar("Recalcular la firma: signedXml.SignatureValue == null" ).ToResult<XmlElement>();
                }
                
                string signatureValueBase64 = Convert.ToBase64String(signedXml.SignatureValue);
                
                // Writes the new base64 SignatureValue into the prefixed element in place.
                XadesUtils.ReplaceSignature(signedXml.SignaturePrefix, xmlDigitalSignature, signatureValueBase64);
            }
            
            // ImportNode makes a deep copy owned by xmlDocument, and appending it as the root's
            // last child makes the signature enveloped. The caller receives the original element,
            // not this copy.
            xmlDocument.DocumentElement.AppendChild(xmlDocument.ImportNode(xmlDigitalSignature, true));	

            return new ResultBuilder<XmlElement>(xmlDigitalSignature);
	}
          
	/// <summary>
	/// Hashes the certificate's raw DER bytes with the algorithm named after the last '#' of the
	/// digest URI, returning base64.
	/// </summary>
	private static string CalcularDigestValue(X509Certificate2 certificate, string referenceDigestMethod)
	{
          // The substring keeps the '#', so a URI ending in #sha256 gives "#sha256", which the
          // checks below match.
          string hashAlgorithmName = referenceDigestMethod.Substring(referenceDigestMethod.LastIndexOf('#'));

          HashAlgorithm hash;

          if (hashAlgorithmName == "#sha1")
          {
	          hash = SHA1.Create();
          }
          else if (hashAlgorithmName == "#sha256")
          {
	          hash = SHA256.Create();
          }
          else if (hashAlgorithmName == "#sha512")
          {
	          hash = SHA512.Create();
          }
          else
          {
	          // Any other suffix, such as #sha384, falls back to SHA-256.
	          hash = SHA256.Create();
          }
                          
        try
        {
	        string result = Convert.ToBase64String(hash.ComputeHash(certificate.GetRawCertData()));

	        return result;
        }
        catch
        {
	        // A hashing failure yields an empty string, which is written into CertDigest
	        // unchanged.
	        return "";
        }
	}
}
