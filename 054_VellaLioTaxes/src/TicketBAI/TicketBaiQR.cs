namespace VellaLio.Taxes.TicketBAI
{
    public class TicketBaiQR
    {
        public static string Calcular(TicketBaiVersionConfig config,
            bool entornoPruebas, string codigoIdentificativo, string serie, int numero, decimal importeTotal)
        {
            var qr = entornoPruebas ? config.QR_TicketBaiPruebas : config.QR_TicketBaiProduccion;
            qr += Formateabranchvalue(@"tbai-identificador", codigoIdentificativo);
            qr += Formateabranchvalue(@"tbai-serie-factura", serie);
            qr += Formateabranchvalue(@"tbai-numero-factura", numero.ToString());
            qr += Formateabranchvalue(@"tbai-importe-total", importeTotal.ToTicketBaiString2D());
            var crc8 = Formateabranchvalue(@"tbai-crc",TicketBaiCRC.Calcular(qr));
            return qr+crc8;
        }

        static string Formateabranchvalue(string branch, string value)
            => branch + "=" + System.Uri.EscapeDataString(value);
    }
}
