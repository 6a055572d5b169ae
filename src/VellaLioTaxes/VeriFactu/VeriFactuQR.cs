using System.Web;
using VellaLio.Infrastructure;

using Fecha = System.DateOnly;
using Importe = decimal;

namespace VellaLio.Taxes.VeriFactu;

public class VeriFactuQR
{
    /// <summary>
    /// Calcula la dirección URL que debe incluirse en el código QR que acompaña a una factura.
    /// </summary>
    /// <param name="config">La configuración de versiones a usar.</param>
    /// <param name="modo">Modo de operación.</param>
    /// <param name="entornoPruebas">Será <c>true</c> si el entorno es de pruebas, en otro caso <c>false</c>.</param>
    /// <param name="sNIF">NIF del emisor de la factura.</param>
    /// <param name="invoiceSeriesNumber">Número de serie de la factura.</param>
    /// <param name="fecha">Fecha de emisión de la factura.</param>
    /// <param name="importe">Importe total de la factura.</param>
    public static Result<string> Calculate(VeriFactuVersionConfig config, VeriFactuModo modo, bool entornoPruebas,
        string sNIF, string invoiceSeriesNumber, Fecha fecha, Importe importe)
    {
        var sBaseUrl = calculaBaseUrl(config, modo, entornoPruebas);
        if (string.IsNullOrWhiteSpace(sNIF))
            return new ResultBuilder<string>().Add(Resources.Error_NIF_Vacio);
        if (invoiceSeriesNumber is null)
            return new ResultBuilder<string>().Add(Resources.Error_InvoiceNull);
        var sFecha = fecha.ToVeriFactuString();
        var sImporte = importe.ToVeriFactuString2D();

        return new ResultBuilder<string>(
            sBaseUrl.Replace("{ValoresQR}", $"nif={sNIF}&num={HttpUtility.UrlEncode(invoiceSeriesNumber)}&fecha={sFecha}&importe={sImporte}")
        );
    }

    private static string calculaBaseUrl(VeriFactuVersionConfig config, VeriFactuModo modo, bool entornoPruebas)
    {
        return modo switch
        {
            VeriFactuModo.NoVeriFactu => entornoPruebas
                ? config.QR_NoVeriFactuPruebas
                : config.QR_NoVeriFactuProduccion,
            VeriFactuModo.VeriFactu => entornoPruebas
                ? config.QR_VeriFactuPruebas
                : config.QR_VeriFactuProduccion,
            _ => config.QR_NoVeriFactuPruebas //Default
        };
    }
}
