// The TicketBAI identifier and its check digits, which TicketBaiRegistroAlta_1_2_2 and TicketBaiQR call but
// no file of Back end holds. Written from the public TicketBAI specification (the identifier and QR
// annex): TBAI-NIF-DDMMYY-first 13 characters of the signature value-CRC, where the CRC is the CRC-8
// (polynomial x^8+x^2+x+1, start value 0) of the text before it, written as three decimal digits.
using System.Text;

namespace VellaLio.Taxes.TicketBAI
{
    public static class TicketBaiCodigoIdentificativo
    {
        public static string Calcular(string nif, DateOnly fechaExpedicion, string signatureValue)
        {
            string sinCrc = $"TBAI-{nif}-{fechaExpedicion:ddMMyy}-{signatureValue.Substring(0, 13)}-";
            return sinCrc + TicketBaiCRC.Calcular(sinCrc);
        }

        /// <summary>The identifier printed in two lines: up to the date (with its hyphen), and the rest.</summary>
        public static (string, string) Sublineas(string codigoIdentificativo)
        {
            int corte = -1;
            for (int i = 0; i < 3 && corte < codigoIdentificativo.Length; i++)
            {
                corte = codigoIdentificativo.IndexOf('-', corte + 1);
                if (corte < 0) return (codigoIdentificativo, "");
            }
            return (codigoIdentificativo.Substring(0, corte + 1), codigoIdentificativo.Substring(corte + 1));
        }
    }

    public static class TicketBaiCRC
    {
        public static string Calcular(string texto)
        {
            int crc = 0;
            foreach (byte b in Encoding.UTF8.GetBytes(texto))
            {
                crc ^= b;
                for (int i = 0; i < 8; i++)
                    crc = (crc & 0x80) != 0 ? ((crc << 1) ^ 0x07) & 0xFF : (crc << 1) & 0xFF;
            }
            return crc.ToString("000");
        }
    }
}
