using System.Collections.Generic;

namespace VellaLio.Taxes.VeriFactu;

public class VeriFactuHashAnulacion : VeriFactuHash
{
    public required string IDEmisorFacturaAnulada;
    public required string NumSerieFacturaAnulada;
    public required string FechaExpedicionFacturaAnulada;
    public required string Huella;
    public required string FechaHoraHusoGenRegistro;

    /// <summary>
    /// Obtiene la lista de tuplas con los datos que intervienen en el cálculo de hash
    /// </summary>
    /// <returns>Lista de cada elemento y su valor</returns>
    public override IEnumerable<(string, string)> ObtenerElementos()
    {
        yield return ("IDEmisorFacturaAnulada", IDEmisorFacturaAnulada);
        yield return ("NumSerieFacturaAnulada", NumSerieFacturaAnulada);
        yield return ("FechaExpedicionFacturaAnulada", FechaExpedicionFacturaAnulada);
        yield return ("Huella", Huella);
        yield return ("FechaHoraHusoGenRegistro", FechaHoraHusoGenRegistro);
    }
}
