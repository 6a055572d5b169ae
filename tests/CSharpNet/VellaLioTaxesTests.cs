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
        const string NIF = "12345678Z";

        // A signing certificate of the kind the tax model accepts for a person (policy OID, NIE attribute).
        static X509Certificate2 Certificate()
        {
            var name = new X500DistinguishedNameBuilder();
            name.AddCommonName("PRUEBA");
            name.Add("1.3.6.1.4.1.11601.1", NIF, System.Formats.Asn1.UniversalTagNumber.UTF8String);
            using var key = RSA.Create(2048);
            var req = new CertificateRequest(name.Build(), key, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
            var policies = new System.Formats.Asn1.AsnWriter(System.Formats.Asn1.AsnEncodingRules.DER);
            using (policies.PushSequence())
            using (policies.PushSequence())
                policies.WriteObjectIdentifier("1.3.6.1.4.1.18332.56.1.1");
            req.CertificateExtensions.Add(new X509Extension("2.5.29.32", policies.Encode(), false));
            return req.CreateSelfSigned(DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddYears(1));
        }

        static TaxSystemManager Manager(X509Certificate2 cert)
        {
            var software = new SoftwareInfo
            {
                SoftwareName = "Pruebas", VeriFactuID = "01", Version = "1.0",
                VerifactuModeOnly = false, VerifactuAllowMultipleSellers = true,
                TicketBaiSoftwareLicense = "", TicketBaiSoftwareLicenseTestAraba = "",
                TicketBaiSoftwareLicenseTestBizkaia = "", TicketBaiSoftwareLicenseTestGipuzkoa = "",
                TaxRoundingModeID = TaxRoundingModeID.LinePreference,
            };
            var tsm = new TaxSystemManager(TimeProvider.System, software, "OWNER", "INST1", null);
            var added = tsm.AddSeller(new SellerInfo
            {
                TaxRegionID = TaxRegionID.AEAT_PENINSULA_BALEARES,
                SellerNIF = NIF,
                Name = "EMISOR DE PRUEBAS",
                Type = InvoiceIssuerType.LegalEntity,
                RegimenIvaID = RegimenIvaID.T01_RegimenGeneral,
                TaxControlEnabled = true,
                TaxControlTestMode = true,
                TaxControlStartDate = new DateOnly(2025, 1, 1),
                TaxSendingMode = TaxSendingMode.Pruebas,
                SigningCertificate = cert,
            });
            Assert.True(added.IsOK, string.Join("; ", added.Messages.Select(m => m.Id + " " + m.Description)));
            return tsm;
        }

        static FiscalDocument Invoice(TaxSystemManager tsm, int number, decimal price)
        {
            var fd = tsm.FiscalDocumentFactory(NIF, FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada, "T", number, DateTimeOffset.Now);
            Assert.True(fd.IsOK);
            fd.Value.Add(new FiscalDocumentLine
            {
                LineID = 1, Description = "Café", InitQuantity = 2, PriceRate = price, PriceRateTI = true,
                TaxPercentage = 10, TaxSurchargePercentage = 0,
                TaxModeID = ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo, TaxRegime = RegimenIvaID.T01_RegimenGeneral,
                ProductOrService = ProductOrService.Product,
            });
            fd.Value.InvoicingInformation.OperationDescription = "Venta";
            fd.Value.TaxIncludedMode = true;
            return fd.Value;
        }

        static string Errors(Result r) => string.Join("; ", r.Messages.Select(m => m.Id + " " + m.Description));

        // 054: a record is built from an invoice, chained to the one before (its hash) and serialised through
        // the schema's own classes.
        [Fact]
        public void InvoiceRecordIsBuiltChainedAndSerialised()
        {
            var tsm = Manager(Certificate());

            var first = tsm.RegistroAlta(Invoice(tsm, 1, 1.50m));
            Assert.True(first.IsOK, Errors(first));
            var second = tsm.RegistroAlta(Invoice(tsm, 2, 2.20m));
            Assert.True(second.IsOK, Errors(second));

            Assert.Matches("^[0-9a-fA-F]{64}$", first.Value.Hash);
            Assert.Equal("", first.Value.PreviousDocHash);
            Assert.Equal(first.Value.Hash, second.Value.PreviousDocHash);

            var alta = XmlUtils.XmlDocumentZipToObject<RegistroFacturacionAltaType>(second.Value.XmlZipRegistry);
            Assert.Equal(second.Value.InvoiceSeriesNumber, alta.IDFactura.NumSerieFactura);
            Assert.Equal(NIF, alta.IDFactura.IDEmisorFactura);
            Assert.Equal("4.40", alta.ImporteTotal);
            Assert.Equal(second.Value.Hash, alta.Huella);
            var anterior = Assert.IsType<EncadenamientoFacturaAnteriorType>(alta.Encadenamiento.Item);
            Assert.Equal(first.Value.Hash, anterior.Huella);
        }
    }
}
