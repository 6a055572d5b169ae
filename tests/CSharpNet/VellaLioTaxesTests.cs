/*
 * Shared helpers and tests for the tax system manager. Certificate builds a self-signed
 * certificate carrying a NIF and a policy, Manager adds one seller for it, and Invoice makes
 * one-line, VAT-included invoices; the tests then register, chain, sign and send the records. The
 * helpers are internal static so the TicketBAI tests reuse them through a static using. A manager
 * must hold the seller before FiscalDocumentFactory accepts its NIF, and successive RegistroAlta
 * calls on one manager chain each record to the previous hash.
 */
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using VellaLio.Infrastructure;
using VellaLio.Taxes;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Schemas.VeriFactu_1_0_1;
using VellaLio.Taxes.TaxSystem;
using VellaLio.Taxes.WebService;
using VeriFactuServiceStandIn;
using Xunit;

namespace Backend.Tests.Net
{
    public class VellaLioTaxesTests
    {
        /// <summary>
        /// Seller NIF and default certificate attribute value; the certificate must carry the same
        /// NIF or AddSeller refuses the seller with Seller.Ns_Cert.
        /// </summary>
        internal const string NIF = "12345678Z";

        // A signing certificate of the kind the tax model accepts for a person (policy OID, NIE attribute),
        // or with a company seal's policy and organizationIdentifier attribute.
        internal static X509Certificate2 Certificate(string nif = NIF, string policy = "1.3.6.1.4.1.18332.56.1.1", string attribute = "1.3.6.1.4.1.11601.1")
        {
            var name = new X500DistinguishedNameBuilder();
            name.AddCommonName("PRUEBA");
            // The NIF goes into the subject under the chosen attribute OID as a UTF8String, so the
            // tests can place it where a person, company seal or serial-number certificate keeps
            // it.
            name.Add(attribute, nif, System.Formats.Asn1.UniversalTagNumber.UTF8String);
            using var key = RSA.Create(2048);
            // CreateSelfSigned returns a certificate with its private key, which the registration
            // and signing code then uses.
            var req = new CertificateRequest(name.Build(), key, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
            // DER for the policy extension: an outer sequence listing policies, holding one inner
            // sequence with only the policy OID and no qualifiers.
            var policies = new System.Formats.Asn1.AsnWriter(System.Formats.Asn1.AsnEncodingRules.DER);
            using (policies.PushSequence())
            using (policies.PushSequence())
                policies.WriteObjectIdentifier(policy);
            req.CertificateExtensions.Add(new X509Extension("2.5.29.32", policies.Encode(), false));
            // NotBefore is a day back so the certificate is already valid at the moment the
            // invoices are signed.
            return req.CreateSelfSigned(DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddYears(1));
        }

        /// <summary>
        /// Returns a manager that already holds one seller; a refused seller fails the test here
        /// with its messages. The default region gives VeriFactu records, while Gipuzkoa or Bizkaia
        /// give TicketBAI ones.
        /// </summary>
        internal static TaxSystemManager Manager(X509Certificate2 cert, string systemId = "01", TaxRegionID region = TaxRegionID.AEAT_PENINSULA_BALEARES)
        {
            var tsm = NewManager(systemId);
            var added = tsm.AddSeller(Seller(cert, region));
            Assert.True(added.IsOK, Errors(added));
            return tsm;
        }

        internal static TaxSystemManager NewManager(string systemId = "01")
        {
            var software = new SoftwareInfo
            {
                SoftwareName = "Pruebas", VeriFactuID = systemId, Version = "1.0",
                VerifactuModeOnly = false, VerifactuAllowMultipleSellers = true,
                TicketBaiSoftwareLicense = "", TicketBaiSoftwareLicenseTestAraba = "",
                TicketBaiSoftwareLicenseTestBizkaia = "", TicketBaiSoftwareLicenseTestGipuzkoa = "",
                TaxRoundingModeID = TaxRoundingModeID.LinePreference,
            };
            // The system clock is used, so generation dates and QR dates follow the current day.
            return new TaxSystemManager(TimeProvider.System, software, "OWNER", "INST1", null);
        }

        /// <summary>
        /// A seller in test mode sending to the test environment, with a start date before any
        /// invoice the tests make.
        /// </summary>
        internal static SellerInfo Seller(X509Certificate2 cert, TaxRegionID region) => new SellerInfo
        {
            TaxRegionID = region,
            SellerNIF = NIF,
            Name = "EMISOR DE PRUEBAS",
            Type = InvoiceIssuerType.LegalEntity,
            RegimenIvaID = RegimenIvaID.T01_RegimenGeneral,
            TaxControlEnabled = true,
            TaxControlTestMode = true,
            TaxControlStartDate = new DateOnly(2025, 1, 1),
            TaxSendingMode = TaxSendingMode.Pruebas,
            SigningCertificate = cert,
        };

        /// <summary>
        /// A simplified, unidentified invoice in series T with one line of 2 units at a
        /// VAT-included price and 10% VAT. Example: price 2.20 gives total 4.40, base 4.40 / 1.10 =
        /// 4.00 and VAT 0.40; price 1.50 gives total 3.00.
        /// </summary>
        internal static FiscalDocument Invoice(TaxSystemManager tsm, int number, decimal price, DateTimeOffset? created = null)
        {
            // Without created the invoice is dated now; the UTC signing-time test passes a +2 hour
            // offset instead.
            var fd = tsm.FiscalDocumentFactory(NIF, FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada, "T", number, created ?? DateTimeOffset.Now);
            Assert.True(fd.IsOK);
            fd.Value.Add(new FiscalDocumentLine
            {
                LineID = 1, Description = "Café", InitQuantity = 2, PriceRate = price, PriceRateTI = true,
                TaxPercentage = 10, TaxSurchargePercentage = 0,
                TaxModeID = ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo, TaxRegime = RegimenIvaID.T01_RegimenGeneral,
                ProductOrService = ProductOrService.Product,
            });
            fd.Value.InvoicingInformation.OperationDescription = "Venta";
            // With PriceRateTI this makes the line price the gross price, which the totals above
            // depend on.
            fd.Value.TaxIncludedMode = true;
            return fd.Value;
        }

        /// <summary>
        /// Joins each message as "Id Description" with "; ", used as the assertion message so a
        /// failed result shows why.
        /// </summary>
        internal static string Errors(Result r) => string.Join("; ", r.Messages.Select(m => m.Id + " " + m.Description));

        // VellaLioTaxes: a record is built from an invoice, chained to the one before (its hash) and serialised through
        // the schema's own classes.
        [Fact]
        public void InvoiceRecordIsBuiltChainedAndSerialised()
        {
            var tsm = Manager(Certificate());

            var first = tsm.RegistroAlta(Invoice(tsm, 1, 1.50m));
            Assert.True(first.IsOK, Errors(first));
            var second = tsm.RegistroAlta(Invoice(tsm, 2, 2.20m));
            Assert.True(second.IsOK, Errors(second));

            // A 64-character hex hash, the length of a SHA-256 digest written in hex.
            Assert.Matches("^[0-9a-fA-F]{64}$", first.Value.Hash);
            // The first record has nothing before it, so its previous hash is empty; the second
            // carries the first's hash.
            Assert.Equal("", first.Value.PreviousDocHash);
            Assert.Equal(first.Value.Hash, second.Value.PreviousDocHash);

            // XmlZipRegistry holds the record's XML zipped; it is unzipped and read back into the
            // schema class.
            var alta = XmlUtils.XmlDocumentZipToObject<RegistroFacturacionAltaType>(second.Value.XmlZipRegistry);
            Assert.Equal(second.Value.InvoiceSeriesNumber, alta.IDFactura.NumSerieFactura);
            Assert.Equal(NIF, alta.IDFactura.IDEmisorFactura);
            Assert.Equal("4.40", alta.ImporteTotal);
            Assert.Equal("0.40", alta.CuotaTotal);
            Assert.Equal(second.Value.Hash, alta.Huella);
            var anterior = Assert.IsType<EncadenamientoFacturaAnteriorType>(alta.Encadenamiento.Item);
            Assert.Equal(first.Value.Hash, anterior.Huella);

            // The receipt's QR: the values stand where the version config's address places them.
            var qr = new Uri(second.Value.QR);
            Assert.Equal("/wlpl/TIKE-CONT/ValidarQR", qr.AbsolutePath);
            var query = System.Web.HttpUtility.ParseQueryString(qr.Query);
            // Only these four parameters, in this order.
            Assert.Equal(new[] { "nif", "num", "fecha", "importe" }, query.AllKeys);
            Assert.Equal(NIF, query["nif"]);
            Assert.Equal(second.Value.InvoiceSeriesNumber, query["num"]);
            Assert.Equal(alta.IDFactura.FechaExpedicionFactura, query["fecha"]);
            Assert.Equal("4.40", query["importe"]);
        }
            // VellaLioTaxes: no record is made for a seller the manager doesn't hold, nor without the software's VERI*FACTU id.
        [Fact]
        public void RecordsAreRefusedForUnknownSellerOrWithoutSystemId()
        {
            var tsm = Manager(Certificate());
            var unknown = tsm.FiscalDocumentFactory("00000000T", FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada, "T", 1, DateTimeOffset.Now);
            // A NIF the manager doesn't hold gives exactly one message.
            Assert.Equal("Seller.N_NIF", Assert.Single(unknown.Messages).Id);

            // The seller is still added with an empty system id; the refusal comes only when a
            // record is made.
            var noId = Manager(Certificate(), systemId: "");
            var refused = noId.RegistroAlta(Invoice(noId, 1, 1.50m));
            Assert.True(refused.HasErrors);
            Assert.Equal("VFY-30", refused.Messages[0].Id);
        }

        // VellaLioTaxes: a company (its NIF's letter and check digit) with its company seal certificate is taken as seller; a company
        // NIF with a wrong check digit isn't, nor one the certificate doesn't hold.
        [Fact]
        public void CompanySellerIsAcceptedAndWrongCompanyNifRefused()
        {
            var tsm = NewManager();
            // The company seal certificate holds the NIF with a VATES- prefix under
            // organizationIdentifier, while the seller NIF is given without it.
            var company = Seller(Certificate("VATES-B76543214", "1.3.6.1.4.1.18332.55.1.1.2.14", "2.5.4.97"), TaxRegionID.AEAT_PENINSULA_BALEARES);
            company.SellerNIF = "B76543214";
            var added = tsm.AddSeller(company);
            Assert.True(added.IsOK, Errors(added));

            // Check digit for B7654321x: even digits 6+4+2 = 12, odd digits doubled with their
            // digits summed 5+1+6+2 = 14, total 26, so 10 - 6 = 4; a final 5 fails the check
            // before any certificate comparison.
            company.SellerNIF = "B76543215";
            Assert.Equal("HV.1.1.6.R", Assert.Single(tsm.AddSeller(company).Messages).Id);
            // B84213578 has a valid check digit (10 - 32 mod 10 = 8), so the refusal comes from
            // the certificate holding a different NIF.
            company.SellerNIF = "B84213578";
            Assert.Equal("Seller.Ns_Cert", Assert.Single(tsm.AddSeller(company).Messages).Id);
        }

        // VellaLioTaxes: a person whose certificate holds the NIF in the subject's serial number attribute (after IDCES-, as ControlFiscal
        // reads it) is taken as seller.
        [Fact]
        public void PersonWithNifInCertificateSerialNumberIsAccepted()
        {
            var tsm = NewManager();
            // The NIF sits in the serial number attribute after IDCES-, the form read for persons.
            var added = tsm.AddSeller(Seller(Certificate(nif: "IDCES-" + NIF, attribute: "2.5.4.5"), TaxRegionID.AEAT_PENINSULA_BALEARES));
            Assert.True(added.IsOK, Errors(added));
        }

        // VellaLioTaxes: VeriFactu writes an afternoon time on the 24-hour clock.
        [Fact]
        public void AfternoonTimeIsWrittenOnThe24HourClock()
        {
            // Both the DateTime and TimeOnly forms write hours, minutes and seconds with dots;
            // 15:30 stays 15, not 03.
            Assert.Equal("15.30.00", VellaLio.Taxes.VeriFactu.VeriFactuExtensiones.ToHoraVeriFactuString(new DateTime(2025, 3, 1, 15, 30, 0)));
            Assert.Equal("15.30.00", VellaLio.Taxes.VeriFactu.VeriFactuExtensiones.ToVeriFactuString(new TimeOnly(15, 30)));
        }

        // VellaLioTaxes: a record signed as the NO VERI*FACTU mode signs it (XAdES, enveloped, the version's policy): the
        // signature verifies with .NET's SignedXml and fails once a byte of the record changes.
        [Fact]
        public void NoVerifactuRecordSignatureVerifies()
        {
            var cert = Certificate();
            var tsm = Manager(cert);
            var r = tsm.RegistroAlta(Invoice(tsm, 1, 1.50m));
            Assert.True(r.IsOK, Errors(r));
            var alta = XmlUtils.XmlDocumentZipToObject<RegistroFacturacionAltaType>(r.Value.XmlZipRegistry);
            var config = FiscalControlVersion_Set.VERIFACTU_1_0.VeriFactuVersionConfig;
            // The deserialised record is signed again with the version config's policy identifier,
            // hash and qualifier.
            var signed = VellaLio.Taxes.VeriFactu.VerifactuFirma.Firmar(alta, cert, DateTimeOffset.Now, config.SignaturePolicyHash,
                config.SignaturePolicyHashAlgorithm, config.SignaturePolicyIdentifier, config.SignaturePolicyURLQualifier);
            Assert.True(signed.IsOK, Errors(signed));

            bool Verifies(string text)
            {
                // PreserveWhitespace keeps the text as signed; dropping whitespace would change
                // the canonical form and break the digests.
                var doc = new System.Xml.XmlDocument { PreserveWhitespace = true };
                doc.LoadXml(text);
                var xml = new System.Security.Cryptography.Xml.SignedXml(doc);
                xml.LoadXml((System.Xml.XmlElement)doc.GetElementsByTagName("Signature", System.Security.Cryptography.Xml.SignedXml.XmlDsigNamespaceUrl)[0]);
                // True checks the signature only, skipping chain validation that a self-signed
                // certificate would fail.
                return xml.CheckSignature(cert, true);
            }
            Assert.True(Verifies(signed.Value.OuterXml));
            // Changing the total changes the referenced content's digest, so the check must fail.
            Assert.False(Verifies(signed.Value.OuterXml.Replace("ImporteTotal>3.00<", "ImporteTotal>3.01<")));
        }

        internal static int FreePort()
        {
            // Port 0 lets the operating system pick a free loopback port; the listener is stopped
            // so the service can bind it.
            var l = new System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0);
            l.Start();
            int port = ((System.Net.IPEndPoint)l.LocalEndpoint).Port;
            l.Stop();
            return port;
        }

        // VellaLioTaxes: pending records are sent to the tax agency's web service (the stand-in on loopback, its address
        // from the setting) and each record takes the answer to its line; a record sent twice comes back refused.
        [Fact]
        public async Task PendingRecordsAreSentAndTakeTheAgencysAnswer()
        {
            using var agency = new VeriFactuService(FreePort());
            // Set before the manager is built and before sending, so the send goes to the local
            // service.
            Environment.SetEnvironmentVariable("VELLALIO_VERIFACTU_URL", agency.Url);
            try
            {
                var tsm = Manager(Certificate());
                var records = new List<TaxRegistry>
                {
                    tsm.RegistroAlta(Invoice(tsm, 1, 1.50m)).Value,
                    tsm.RegistroAlta(Invoice(tsm, 2, 2.20m)).Value,
                };

                // The timeout makes a hanging send fail the test instead of blocking it.
                var sent = await tsm.CloudSend(records, TaxSendingMode.None, null).WaitAsync(TimeSpan.FromSeconds(60));
                Assert.True(sent.IsOK, Errors(sent));
                Assert.Equal(2, sent.Value.RegistrosModificados);
                Assert.Equal(EstadoEnvio.Correcto, sent.Value.EstadoGlobalEnvio);
                // Both records go in one request.
                Assert.Single(agency.Requests);
                Assert.Contains(records[1].Hash, agency.Requests[0]);
                Assert.All(records, r =>
                {
                    Assert.False(r.Pending);
                    Assert.StartsWith("SI", r.CloudTrackingCode);
                    Assert.Equal("", r.CloudErrorCode);
                });

                // the same record once more: the agency refuses it as already registered
                records[0].Pending = true;
                // Pending was reset above because a successful send clears it, and CloudSend only
                // sends pending records.
                var again = await tsm.CloudSend(records.Take(1).ToList(), TaxSendingMode.None, null).WaitAsync(TimeSpan.FromSeconds(60));
                // The call itself succeeds; the refusal shows in the global state and the record's
                // error code.
                Assert.True(again.IsOK, Errors(again));
                Assert.Equal(EstadoEnvio.Incorrecto, again.Value.EstadoGlobalEnvio);
                // The service answers 3000 for a record already registered.
                Assert.Equal("3000", records[0].CloudErrorCode);
            }
            finally
            {
                // Cleared in finally so later tests in the process don't read this address.
                Environment.SetEnvironmentVariable("VELLALIO_VERIFACTU_URL", null);
            }
        }
    }
}
