// Stand-in for the FirmaXadesNet library, which no registry serves. Only the members that
// ControlFiscal's FirmaTicketBai calls, written from that caller. Sign makes a real enveloped
// XML signature (RSA-SHA256, "ds" prefix) with XAdES signed properties (signing time, signing
// certificate, signature policy, commitment, data format), using .NET's own cryptography.
using System;
using System.Collections.Generic;
using System.IO;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using System.Security.Cryptography.Xml;
using System.Text;
using System.Xml;
using FirmaXadesNet.Crypto;
using FirmaXadesNet.Signature;
using FirmaXadesNet.Signature.Parameters;

namespace FirmaXadesNet.Crypto
{
    public class Signer : IDisposable
    {
        public Signer(X509Certificate2 certificate)
        {
            if (certificate == null) throw new ArgumentNullException(nameof(certificate));
            if (!certificate.HasPrivateKey) throw new CryptographicException("El certificado no tiene clave privada.");
            Certificate = certificate;
            SigningKey = certificate.GetRSAPrivateKey();
        }

        public X509Certificate2 Certificate { get; }
        public RSA SigningKey { get; private set; }

        public void Dispose()
        {
            SigningKey?.Dispose();
            SigningKey = null;
        }
    }

    public sealed class SignatureMethod
    {
        /// <summary>
        /// Only SHA-256 and SHA-512 are offered here, while the library's SignatureMethod also has
        /// RSAwithSHA1.
        /// </summary>
        public static readonly SignatureMethod RSAwithSHA256 = new SignatureMethod("http://www.w3.org/2001/04/xmldsig-more#rsa-sha256", HashAlgorithmName.SHA256);
        public static readonly SignatureMethod RSAwithSHA512 = new SignatureMethod("http://www.w3.org/2001/04/xmldsig-more#rsa-sha512", HashAlgorithmName.SHA512);

        private SignatureMethod(string uri, HashAlgorithmName hash) { URI = uri; Hash = hash; }
        public string URI { get; }
        public HashAlgorithmName Hash { get; }
    }

    public sealed class DigestMethod
    {
        /// <summary>
        /// Only SHA-256 and SHA-512 are offered here, while the library's DigestMethod also has
        /// SHA1.
        /// </summary>
        public static readonly DigestMethod SHA256 = new DigestMethod("http://www.w3.org/2001/04/xmlenc#sha256", () => System.Security.Cryptography.SHA256.Create());
        public static readonly DigestMethod SHA512 = new DigestMethod("http://www.w3.org/2001/04/xmlenc#sha512", () => System.Security.Cryptography.SHA512.Create());

        private readonly Func<HashAlgorithm> _create;
        private DigestMethod(string uri, Func<HashAlgorithm> create) { URI = uri; _create = create; }
        public string URI { get; }

        public byte[] ComputeHash(byte[] data)
        {
            using (var h = _create()) return h.ComputeHash(data);
        }

        public byte[] ComputeHash(Stream data)
        {
            using (var h = _create()) return h.ComputeHash(data);
        }
    }
}

namespace FirmaXadesNet.Signature.Parameters
{
    /// <summary>
    /// Enveloped is the only packaging here, and Sign throws NotSupportedException for any other
    /// value, whereas the library also makes enveloping and detached signatures.
    /// </summary>
    public enum SignaturePackaging { ENVELOPED }

    public enum SignatureCommitmentType { ProofOfOrigin }

    public class SignatureCommitment
    {
        public SignatureCommitment(SignatureCommitmentType commitmentType) { CommitmentType = commitmentType; }
        public SignatureCommitmentType CommitmentType { get; }
    }

    public class SignaturePolicyInfo
    {
        public string PolicyIdentifier { get; set; }
        public string PolicyHash { get; set; }
        public DigestMethod PolicyDigestAlgorithm { get; set; } = DigestMethod.SHA256;
    }

    public class DataFormat
    {
        public string MimeType { get; set; }
    }

    public class SignatureParameters
    {
        public Signer Signer { get; set; }
        public SignatureMethod SignatureMethod { get; set; } = SignatureMethod.RSAwithSHA256;
        public DigestMethod DigestMethod { get; set; } = DigestMethod.SHA256;
        public DateTime? SigningDate { get; set; }
        public List<SignatureCommitment> SignatureCommitments { get; } = new List<SignatureCommitment>();
        public SignaturePolicyInfo SignaturePolicyInfo { get; set; }
        public SignaturePackaging SignaturePackaging { get; set; }
        public DataFormat DataFormat { get; set; }
    }
}

namespace FirmaXadesNet.Signature
{
    public class SignatureDocument
    {
        public XmlDocument Document { get; internal set; }
    }
}

namespace FirmaXadesNet
{
    public class XadesService
    {
        const string DsNs = SignedXml.XmlDsigNamespaceUrl;
        const string XadesNs = "http://uri.etsi.org/01903/v1.3.2#";
        const string ExcC14N = SignedXml.XmlDsigExcC14NTransformUrl;
        const string C14N = SignedXml.XmlDsigC14NTransformUrl;

        /// <summary>
        /// Signs the XML read from input with an enveloped signature appended to its root.
        /// </summary>
        public SignatureDocument Sign(Stream input, SignatureParameters parameters)
        {
            if (parameters == null) throw new ArgumentNullException(nameof(parameters));
            if (parameters.Signer == null) throw new ArgumentException("No se ha indicado el firmante.");
            if (parameters.SignaturePackaging != SignaturePackaging.ENVELOPED) throw new NotSupportedException("Solo se admite la firma enveloped.");

            var doc = new XmlDocument { PreserveWhitespace = true };
            doc.Load(input);
            if (doc.DocumentElement == null) throw new XmlException("El documento a firmar está vacío.");

            var digest = parameters.DigestMethod;
            var cert = parameters.Signer.Certificate;
            string id = Guid.NewGuid().ToString();
            string signatureId = "Signature-" + id;
            string signedPropsId = signatureId + "-SignedProperties";
            string referenceId = "Reference-" + id;

            // Digest of the whole document, as the enveloped transform sees it (no signature yet).
            var c14n = new XmlDsigC14NTransform();
            c14n.LoadInput(doc);
            string documentDigest = Convert.ToBase64String(digest.ComputeHash((Stream)c14n.GetOutput(typeof(Stream))));

            var signature = doc.CreateElement("ds", "Signature", DsNs);
            signature.SetAttribute("Id", signatureId);

            // XAdES qualifying properties, built first: the signed info names their digest.
            var obj = Ds(doc, "Object");
            var qp = X(doc, "QualifyingProperties");
            qp.SetAttribute("Target", "#" + signatureId);
            obj.AppendChild(qp);
            var sp = X(doc, "SignedProperties");
            sp.SetAttribute("Id", signedPropsId);
            qp.AppendChild(sp);
            var ssp = Add(sp, X(doc, "SignedSignatureProperties"));
            Add(ssp, X(doc, "SigningTime")).InnerText = XmlConvert.ToString(parameters.SigningDate ?? DateTime.Now, XmlDateTimeSerializationMode.Local);
            var certElem = Add(Add(Add(ssp, X(doc, "SigningCertificate")), X(doc, "Cert")), X(doc, "CertDigest"));
            AddDigest(doc, certElem, digest.URI, Convert.ToBase64String(digest.ComputeHash(cert.RawData)));
            var issuerSerial = Add(certElem.ParentNode, X(doc, "IssuerSerial"));
            Add(issuerSerial, Ds(doc, "X509IssuerName")).InnerText = cert.Issuer;
            Add(issuerSerial, Ds(doc, "X509SerialNumber")).InnerText = new System.Numerics.BigInteger(Reverse(HexToBytes(cert.SerialNumber), true)).ToString();
            if (parameters.SignaturePolicyInfo != null)
            {
                var pol = Add(Add(ssp, X(doc, "SignaturePolicyIdentifier")), X(doc, "SignaturePolicyId"));
                Add(Add(pol, X(doc, "SigPolicyId")), X(doc, "Identifier")).InnerText = parameters.SignaturePolicyInfo.PolicyIdentifier;
                var polHash = Add(pol, X(doc, "SigPolicyHash"));
                AddDigest(doc, polHash, (parameters.SignaturePolicyInfo.PolicyDigestAlgorithm ?? DigestMethod.SHA256).URI, parameters.SignaturePolicyInfo.PolicyHash);
            }
            var sdop = Add(sp, X(doc, "SignedDataObjectProperties"));
            if (parameters.DataFormat != null)
            {
                var dof = Add(sdop, X(doc, "DataObjectFormat"));
                dof.SetAttribute("ObjectReference", "#" + referenceId);
                Add(dof, X(doc, "MimeType")).InnerText = parameters.DataFormat.MimeType;
            }
            foreach (var commitment in parameters.SignatureCommitments)
            {
                var cti = Add(sdop, X(doc, "CommitmentTypeIndication"));
                Add(Add(cti, X(doc, "CommitmentTypeId")), X(doc, "Identifier")).InnerText = "http://uri.etsi.org/01903/v1.2.2#" + commitment.CommitmentType;
                Add(cti, X(doc, "AllSignedDataObjects"));
            }

            // Signed info: the document and the signed properties (exclusive c14n, so the digest
            // of the properties does not depend on where they stand).
            var signedInfo = Add(signature, Ds(doc, "SignedInfo"));
            Add(signedInfo, Ds(doc, "CanonicalizationMethod")).SetAttribute("Algorithm", ExcC14N);
            Add(signedInfo, Ds(doc, "SignatureMethod")).SetAttribute("Algorithm", parameters.SignatureMethod.URI);
            var r0 = Add(signedInfo, Ds(doc, "Reference"));
            r0.SetAttribute("Id", referenceId);
            r0.SetAttribute("URI", "");
            var t0 = Add(r0, Ds(doc, "Transforms"));
            Add(t0, Ds(doc, "Transform")).SetAttribute("Algorithm", SignedXml.XmlDsigEnvelopedSignatureTransformUrl);
            Add(t0, Ds(doc, "Transform")).SetAttribute("Algorithm", C14N);
            AddDigest(doc, r0, digest.URI, documentDigest);
            var r1 = Add(signedInfo, Ds(doc, "Reference"));
            r1.SetAttribute("Type", "http://uri.etsi.org/01903#SignedProperties");
            r1.SetAttribute("URI", "#" + signedPropsId);
            Add(Add(r1, Ds(doc, "Transforms")), Ds(doc, "Transform")).SetAttribute("Algorithm", ExcC14N);
            AddDigest(doc, r1, digest.URI, Convert.ToBase64String(digest.ComputeHash(ExclusiveCanonical(sp))));

            byte[] signatureValue;
            // Sign reads the RSA key again from the signer's certificate and does not use
            // Signer.SigningKey, so only a certificate with an RSA private key can sign.
            using (var key = RSACertificateExtensions.GetRSAPrivateKey(cert))
                signatureValue = key.SignData(ExclusiveCanonical(signedInfo), parameters.SignatureMethod.Hash, RSASignaturePadding.Pkcs1);
            var sv = Add(signature, Ds(doc, "SignatureValue"));
            sv.SetAttribute("Id", "SignatureValue-" + id);
            sv.InnerText = Convert.ToBase64String(signatureValue);
            var x509 = Add(Add(signature, Ds(doc, "KeyInfo")), Ds(doc, "X509Data"));
            Add(x509, Ds(doc, "X509Certificate")).InnerText = Convert.ToBase64String(cert.RawData);
            signature.AppendChild(obj);

            doc.DocumentElement.AppendChild(signature);
            return new SignatureDocument { Document = doc };
        }

        static XmlElement Ds(XmlDocument d, string name) => d.CreateElement("ds", name, DsNs);
        static XmlElement X(XmlDocument d, string name) => d.CreateElement("xades", name, XadesNs);
        static XmlElement Add(XmlNode parent, XmlElement child) { parent.AppendChild(child); return child; }

        static void AddDigest(XmlDocument d, XmlNode parent, string algorithm, string value)
        {
            Add(parent, Ds(d, "DigestMethod")).SetAttribute("Algorithm", algorithm);
            Add(parent, Ds(d, "DigestValue")).InnerText = value;
        }

        static byte[] ExclusiveCanonical(XmlElement element)
        {
            var alone = new XmlDocument { PreserveWhitespace = true };
            alone.AppendChild(alone.ImportNode(element, true));
            var t = new XmlDsigExcC14NTransform();
            t.LoadInput(alone);
            using (var s = (Stream)t.GetOutput(typeof(Stream)))
            using (var ms = new MemoryStream())
            {
                s.CopyTo(ms);
                return ms.ToArray();
            }
        }

        static byte[] HexToBytes(string hex)
        {
            var b = new byte[hex.Length / 2];
            for (int i = 0; i < b.Length; i++) b[i] = Convert.ToByte(hex.Substring(i * 2, 2), 16);
            return b;
        }

        // Big-endian serial to the little-endian, non-negative form BigInteger reads.
        static byte[] Reverse(byte[] bigEndian, bool unsigned)
        {
            var r = new byte[bigEndian.Length + (unsigned ? 1 : 0)];
            for (int i = 0; i < bigEndian.Length; i++) r[i] = bigEndian[bigEndian.Length - 1 - i];
            return r;
        }
    }
}
