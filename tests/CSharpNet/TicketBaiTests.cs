using System.Security.Cryptography.Xml;
using System.Text;
using System.Text.RegularExpressions;
using System.Xml;
using VellaLio.Documents.TicketBAI.v1_2_2;
using VellaLio.Taxes;
using Xunit;
using static Backend.Tests.Net.VellaLioTaxesTests;

namespace Backend.Tests.Net
{
    public class TicketBaiTests
    {
        // CRC-8 as the TicketBAI specification defines it (x^8+x^2+x+1, start 0, most significant bit first),
        // worked bit by bit over the text's bytes.
        static int Crc8(string text) => Encoding.UTF8.GetBytes(text).Aggregate(0, (crc, b) =>
            Enumerable.Range(0, 8).Aggregate(crc ^ b, (c, _) => (c & 0x80) == 0 ? (c << 1) & 0xFF : ((c << 1) ^ 0x07) & 0xFF));

        // VellaLioTaxes: two invoices registered under TicketBAI Gipuzkoa (the factory's engine for the seller's region):
        // each signed with its identifier TBAI-NIF-DDMMYY-signature-CRC, the second chained to the first.
        [Fact]
        public void GipuzkoaInvoicesAreSignedIdentifiedAndChained()
        {
            // the specification's worked example: TBAI-00000006Y-251019-btFpwP8dcLGAF-237
            Assert.Equal(237, Crc8("TBAI-00000006Y-251019-btFpwP8dcLGAF-"));

            var tsm = Manager(Certificate(), region: TaxRegionID.FORAL_GIPUZKOA);
            var first = tsm.RegistroAlta(Invoice(tsm, 1, 1.50m));
            Assert.True(first.IsOK, Errors(first));
            var second = tsm.RegistroAlta(Invoice(tsm, 2, 2.20m));
            Assert.True(second.IsOK, Errors(second));

            foreach (var r in new[] { first.Value, second.Value })
            {
                var id = Regex.Match(r.DocumentIdentifier, @"^(TBAI-12345678Z-(\d{6})-(.{13})-)(\d{3})$");
                Assert.True(id.Success, r.DocumentIdentifier);
                Assert.Equal(r.GenerationDateTime.ToString("ddMMyy"), id.Groups[2].Value);
                Assert.Equal(r.Hash.Substring(0, 13), id.Groups[3].Value);
                Assert.Equal(Crc8(id.Groups[1].Value), int.Parse(id.Groups[4].Value));
                Assert.Equal(r.DocumentIdentifier, r.DocumentIdentifierSub1 + r.DocumentIdentifierSub2);
            }

            Assert.Equal("", first.Value.PreviousDocHash);
            Assert.Equal(first.Value.Hash, second.Value.PreviousDocHash);
            var tbai = XmlUtils.XmlDocumentZipToObject<TicketBai>(second.Value.XmlZipRegistry);
            Assert.Equal("2", tbai.Factura.CabeceraFactura.NumFactura);
            Assert.Equal("4.40", tbai.Factura.DatosFactura.ImporteTotalFactura);
            Assert.Equal("1", tbai.HuellaTBAI.EncadenamientoFacturaAnterior.NumFacturaAnterior);
            Assert.Equal(first.Value.Hash, tbai.HuellaTBAI.EncadenamientoFacturaAnterior.SignatureValueFirmaFacturaAnterior);
            var iva = Assert.IsType<DesgloseFacturaType>(tbai.Factura.TipoDesglose.Item).Sujeta.NoExenta.Single().DesgloseIVA.Single();
            Assert.Equal(("4.00", "0.40"), (iva.BaseImponible, iva.CuotaImpuesto));
        }

        // VellaLioTaxes: a TicketBAI invoice's QR: its identifier, series, number and total as a query where the version's
        // address places them, then the CRC-8 of the address before it.
        [Fact]
        public void GipuzkoaInvoiceQrHoldsItsValuesAndCrc()
        {
            var tsm = Manager(Certificate(), region: TaxRegionID.FORAL_GIPUZKOA);
            var r = tsm.RegistroAlta(Invoice(tsm, 7, 1.50m));
            Assert.True(r.IsOK, Errors(r));

            var qr = new Uri(r.Value.QR);
            Assert.Equal("/Etiketaketatxartela/END530TicketProd.aspx", qr.AbsolutePath);
            var query = System.Web.HttpUtility.ParseQueryString(qr.Query);
            Assert.Equal(new[] { "tbai-identificador", "tbai-serie-factura", "tbai-numero-factura", "tbai-importe-total", "tbai-crc" }, query.AllKeys);
            Assert.Equal((r.Value.DocumentIdentifier, "T", "7", "3.00"), (query[0], query[1], query[2], query[3]));
            var parts = r.Value.QR.Split("&tbai-crc=");
            Assert.Equal(Crc8(parts[0]).ToString("000"), parts[1]);
        }

        // VellaLioTaxes: a TicketBAI invoice's signature (its prefixed SignedInfo, the invoice, KeyInfo and the signed properties)
        // verifies with .NET's SignedXml, and fails once a byte of the invoice changes.
        [Fact]
        public void GipuzkoaInvoiceSignatureVerifies()
        {
            var cert = Certificate();
            var tsm = Manager(cert, region: TaxRegionID.FORAL_GIPUZKOA);
            var r = tsm.RegistroAlta(Invoice(tsm, 1, 1.50m));
            Assert.True(r.IsOK, Errors(r));
            var xml = ZipUtils.UnzipBytes(r.Value.XmlZipRegistry);

            bool Verifies(string text)
            {
                var doc = new XmlDocument { PreserveWhitespace = true };
                doc.LoadXml(text);
                var signed = new SignedXml(doc);
                signed.LoadXml((XmlElement)doc.GetElementsByTagName("Signature", SignedXml.XmlDsigNamespaceUrl)[0]);
                return signed.CheckSignature(cert, true);
            }
            Assert.True(Verifies(xml));
            Assert.False(Verifies(xml.Replace("<ImporteTotalFactura>3.00<", "<ImporteTotalFactura>3.01<")));
        }

        // VellaLioTaxes: a TicketBAI invoice made on a clock two hours ahead of UTC is signed at its moment written in UTC,
        // as the signing time's 'Z' says.
        [Fact]
        public void GipuzkoaInvoiceSigningTimeIsUtc()
        {
            var tsm = Manager(Certificate(), region: TaxRegionID.FORAL_GIPUZKOA);
            var created = DateTimeOffset.Now.ToOffset(TimeSpan.FromHours(2));
            var r = tsm.RegistroAlta(Invoice(tsm, 1, 1.50m, created));
            Assert.True(r.IsOK, Errors(r));

            var doc = new XmlDocument();
            doc.LoadXml(ZipUtils.UnzipBytes(r.Value.XmlZipRegistry));
            var signingTime = doc.GetElementsByTagName("SigningTime", "http://uri.etsi.org/01903/v1.3.2#")[0].InnerText;
            Assert.Equal(created.UtcDateTime.ToString("yyyy-MM-dd'T'HH:mm:ss'Z'"), signingTime);
        }

        // VellaLioTaxes: an invoice registered under TicketBAI Bizkaia (the factory's Bizkaia engine): signed and identified,
        // without the line detail that Bizkaia's version leaves out, its QR on Bizkaia's address.
        [Fact]
        public void BizkaiaInvoiceIsRegistered()
        {
            var tsm = Manager(Certificate(), region: TaxRegionID.FORAL_BIZKAIA);
            var registered = tsm.RegistroAlta(Invoice(tsm, 1, 1.50m));
            Assert.True(registered.IsOK, Errors(registered));

            Assert.Matches(@"^TBAI-12345678Z-\d{6}-.{13}-\d{3}$", registered.Value.DocumentIdentifier);
            Assert.Equal(FiscalControlVersionID.TBAI_BIZKAIA_1_2_2, registered.Value.FiscalControlVersionID);
            Assert.StartsWith("https://pruesarrerak.bizkaia.eus/", registered.Value.QR);
            var tbai = XmlUtils.XmlDocumentZipToObject<TicketBai>(registered.Value.XmlZipRegistry);
            Assert.Equal("3.00", tbai.Factura.DatosFactura.ImporteTotalFactura);
            Assert.DoesNotContain("<DetallesFactura", ZipUtils.UnzipBytes(registered.Value.XmlZipRegistry));
        }

        // VellaLioTaxes: the header sent with a Bizkaia batch is JSON, the party's data within Interesado, the model beside it.
        [Fact]
        public void BizkaiaBatchHeaderIsJson()
        {
            var header = new VellaLio.Taxes.TicketBAI.LROE_Bizkaia.AppendHeaderBizkaia_JSON
                { Apartado = "1", NIF = NIF, NombreORazonSocial = "EMISOR", Apellido1 = "", Apellido2 = "", Modelo = "140", Ejercicio = "2025" };
            var entry = System.Text.Json.JsonDocument.Parse(header.ComponerJSON()).RootElement.GetProperty("AppendHeaderEntry")[0];
            Assert.Equal(NIF, entry.GetProperty("Interesado").GetProperty("NIF").GetString());
            Assert.Equal("140", entry.GetProperty("Modelo").GetString());
        }

        // VellaLioTaxes: Bizkaia's validator refuses a seller whose type leaves the activity heading (epígrafe) to it when the
        // heading is missing, and takes it once given.
        [Fact]
        public void BizkaiaRefusesSellerWithoutActivityHeading()
        {
            var tsm = NewManager();
            var seller = Seller(Certificate(), TaxRegionID.FORAL_BIZKAIA);
            seller.Type = InvoiceIssuerType.Undefined;

            var refused = tsm.AddSeller(seller);
            Assert.True(refused.HasErrors);
            Assert.Equal("HV.1.0.16", refused.Messages[0].Id);

            seller.ES_BI_EpigrafePorDefecto = "101100";
            var added = tsm.AddSeller(seller);
            Assert.True(added.IsOK, Errors(added));
        }
    }
}
