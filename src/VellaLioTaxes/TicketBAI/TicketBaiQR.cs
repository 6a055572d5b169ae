/*
 * Builds the TicketBAI QR URL. It chooses the test or production template, fills in the escaped
 * identifier, series, number and two-decimal total, and then appends a tbai-crc parameter.
 */
namespace VellaLio.Taxes.TicketBAI
{
    public class TicketBaiQR
    {
        public static string Calcular(TicketBaiVersionConfig config,
            bool entornoPruebas, string codigoIdentificativo, string serie, int numero, decimal importeTotal)
        {
            var valores = string.Join("&", Formateabranchvalue(@"tbai-identificador", codigoIdentificativo),
                Formateabranchvalue(@"tbai-serie-factura", serie),
                Formateabranchvalue(@"tbai-numero-factura", numero.ToString()),
                Formateabranchvalue(@"tbai-importe-total", importeTotal.ToTicketBaiString2D()));
            var qr = (entornoPruebas ? config.QR_TicketBaiPruebas : config.QR_TicketBaiProduccion)
                .Replace("{ValoresQR}", "{ValorTBAi}&{ValorControl}").Replace("{ValorTBAi}", valores);
            // For example, "…?{ValoresQR}" becomes
            // "…?tbai-identificador=…&…&tbai-importe-total=…&{ValorControl}". The CRC covers the
            // text before {ValorControl}, with the trailing & trimmed.
            var crc8 = Formateabranchvalue(@"tbai-crc", TicketBaiCRC.Calcular(qr.Split("{ValorControl}")[0].TrimEnd('&')));
            return qr.Replace("{ValorControl}", crc8);
        }

        /// <summary>
        /// EscapeDataString percent-encodes '&amp;' and '=' inside a value, so they cannot split
        /// the parameters.
        /// </summary>
        static string Formateabranchvalue(string branch, string value)
            => branch + "=" + System.Uri.EscapeDataString(value);
    }
}
