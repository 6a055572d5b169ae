/*
 * Collects the fields of a VeriFactu event record that feed the event chain hash, and computes
 * that hash from a RegistroEvento object. CalculaDesdeRegistroEvento copies the computer system,
 * installation, obligated party, event type and timestamp into a new instance. It also takes the
 * previous event's fingerprint from the chaining element, then passes the instance to the
 * inherited CalcularHash, which consumes ObtenerElementos in yield order.
 */
using System.Collections.Generic;
using VellaLio.Infrastructure;

using static VellaLio.Taxes.VeriFactu.RegistroEventos.RegistroEventos;

using Sello = VellaLio.Taxes.Verifactu.RegistroEventos.RegistroEvento;
using SelloAnt = VellaLio.Taxes.Verifactu.RegistroEventos.RegEventoAntType;

namespace VellaLio.Taxes.VeriFactu;

public class VeriFactuHashEvento : VeriFactuHash
{
    public required string NIF_SistemaInf;
    public required string ID;
    public required string IdSistemaInformatico;
    public required string Version;
    public required string NumeroInstalacion;
    public required string NIF_Obligado;
    public required string TipoEvento;
    public required string HuellaEvento;
    public required string FechaHoraHusoGenEvento;

    /// <summary>
    /// Obtiene la lista de tuplas con los datos que intervienen en el cálculo de hash
    /// </summary>
    /// <returns>Lista de cada elemento y su valor</returns>
    public override IEnumerable<(string, string)> ObtenerElementos()
    {
        // The yield order sets the order of values in the hash input, so reordering these lines
        // changes every computed hash.
        yield return ("NIF_SistemaInf", NIF_SistemaInf);
        yield return ("ID", ID);
        yield return ("IdSistemaInformatico", IdSistemaInformatico);
        yield return ("Version", Version);
        yield return ("NumeroInstalacion", NumeroInstalacion);
        yield return ("NIF_SistemaInf", NIF_Obligado);
        yield return ("TipoEvento", TipoEvento);
        yield return ("HuellaEvento", HuellaEvento);
        yield return ("FechaHoraHusoGenEvento", FechaHoraHusoGenEvento);
    }

    /// <summary>
    /// Calcula el hash de un RegistroEvento
    /// </summary>
    /// <param name="reg">Registro sellado</param>
    /// <returns>Cadena hexadecimal en mayúsculas</returns>
    public static string CalculaDesdeRegistroEvento(Sello reg)
    {
        string huellaEnc;
        try
        {
            // Three cases end in an empty string: an exception while reaching the chaining
            // element, an Item of another type, or a null HuellaEvento.
            huellaEnc = (reg.Evento.Encadenamiento.Item as SelloAnt)?.HuellaEvento ?? "";
        }
        catch
        {
            huellaEnc = "";
        }

        var hash =
            new VeriFactuHashEvento
            {
                NIF_SistemaInf = reg.Evento.SistemaInformatico.Item?.ToString() ?? "",
                ID = "",
                IdSistemaInformatico = reg.Evento.SistemaInformatico.IdSistemaInformatico,
                Version = reg.Evento.SistemaInformatico.Version,
                NumeroInstalacion = reg.Evento.SistemaInformatico.NumeroInstalacion,
                NIF_Obligado = reg.Evento.ObligadoEmision.NIF,
                TipoEvento = AdaptaTipoEventoRegistro(reg.Evento.TipoEvento),
                HuellaEvento = huellaEnc,
                FechaHoraHusoGenEvento = reg.Evento.FechaHoraHusoGenEvento
            };

        return hash.CalcularHash();
    }
}
