/*
 * Holds a stored tax event record and checks event records for integrity. ValidateIntegrity runs
 * the checks chosen by a flag set: the recomputed hash, the XAdES signature, the chain reference
 * against the previous record, and the order of their timestamps. Each problem found is returned
 * as an anomaly built by GeneraAnomaliaDesdeRegistro rather than thrown. The chain checks need the
 * previous record and are skipped without it. An instance carries the record's identifiers, XML
 * bytes and hash, and Dispose drops those references.
 */
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.Verifactu.RegistroEventos;
using VellaLio.Taxes.VeriFactu;
using VellaLio.Taxes.VeriFactu.ValidadorNO_VF;
using VellaLio.Taxes.Xades;
using System.ComponentModel.DataAnnotations.Schema;
using System.Xml;

namespace VellaLio.Taxes;
public class TaxEventRegistry: IDisposable
{
    public required int ID { get; set; }
    public required string SellerNIF { get; set; }
    public required string OwnerID { get; set; }
    public required string InstallationID { get; set; }
    public required bool TestMode { get; set; } = false;
    public required TaxEventType EventType { get; set; }
    public required string DateTimeZone { get; set; }
    public required byte[] XmlZipRegistry { get; set; }
    [NotMapped]
    public required XmlDocument XmlRegistry;
    public required string Hash { get; set; }

    /// <summary>
    /// Builds an empty record with ID 0, type Vacio, empty strings and byte array, a null
    /// XmlRegistry and TestMode on.
    /// </summary>
    public static TaxEventRegistry RegistroNeutro()
    {
        TaxEventRegistry retorno = new()
        {
            ID = 0,
            SellerNIF = "",
            OwnerID = "",
            InstallationID = "",
            TestMode = true,
            EventType = TaxEventType.Vacio,
            DateTimeZone = "",
            XmlZipRegistry = [],
            XmlRegistry = null,
            Hash = "",
        };
        return retorno;
    }

    public static IEnumerable<TaxEventRegistryAnomaly> ValidateIntegrityAll(RegistroEvento registroAnterior, XmlDocument xmlDoc, RegistroEvento reg)
    {
        // Turns on all four flags. A null previous record still skips both chain checks.
        return ValidateIntegrity(ValidationProceses.SelfHash | ValidationProceses.SelfSignature | ValidationProceses.ChainInfo | ValidationProceses.ChainDates, registroAnterior, xmlDoc, reg);
    }

    public static IEnumerable<TaxEventRegistryAnomaly> ValidateIntegrity(ValidationProceses validationToDo, RegistroEvento? registroAnterior, XmlDocument xmlDoc, RegistroEvento reg)
    {
        // Anomalies accumulate in this list, so one call reports every problem it finds.
        List<TaxEventRegistryAnomaly> retorno = [];
        // Hash and signature share one try block. If the hash step throws, the signature check is
        // skipped and only Huella_Firma_Error is recorded.
        try
        {
            // comprueba el hash del evento
            if ((validationToDo & ValidationProceses.SelfHash) == ValidationProceses.SelfHash)
            {
                // Recomputes the fingerprint from the event's fields and compares it with the
                // stored HuellaEvento as plain strings.
                if (VeriFactuHashEvento.CalculaDesdeRegistroEvento(reg) != reg.Evento.HuellaEvento) { retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Huella, reg)); }
            }
            // comprueba que se puede verificar la firma del evento
            if ((validationToDo & ValidationProceses.SelfSignature) == ValidationProceses.SelfSignature)
            {
                // Verifies the embedded XAdES signature of the whole document against the bundled
                // schema resource.
                if (!XadesUtils.VerifyXml(Resources.vRegEventoFacturacion_0_1_0_EsquemaXAdES_X509, xmlDoc)) { retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Firma, reg)); }
            }
        }
        catch { retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Huella_Firma_Error, reg)); }
        // Without a previous record the chain and date checks cannot run, even if their flags are
        // set.
        if (registroAnterior == null) { return retorno; }
        try
        {
            // comprueba la cadena de encadenamiento
            if ((validationToDo & ValidationProceses.ChainInfo) == ValidationProceses.ChainInfo)
            {
                try
                {
                    RegEventoAntType? registroAnt = null;
                    try
                    {
                        // A null link records Datos_NoCoinciden here. It also falls to the else
                        // branch below, which adds Formato_Encadenamiento.
                        if (reg.Evento.Encadenamiento.Item == null) { retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Encadenamiento_Datos_NoCoinciden, reg)); }

                        // Only a RegEventoAntType reference sets registroAnt. A first-in-chain
                        // marker leaves it null, so the two comparisons below report mismatches
                        // against the supplied previous record.
                        if (reg.Evento.Encadenamiento.Item is RegEventoAntType) { registroAnt = (RegEventoAntType)reg.Evento.Encadenamiento.Item; }
                        else if (reg.Evento.Encadenamiento.Item is Schemas.VeriFactu_1_0_1.PrimerRegistroCadenaType) { }
                        else { retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Formato_Encadenamiento, reg)); }
                    }
                    catch (Exception)
                    {
                        retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Formato_Encadenamiento, reg));
                    }
                    // The reference must repeat the previous event's type and timestamp string
                    // exactly. The anomalies are tagged on both records, and each carries its own
                    // record's timestamp and hash.
                    if (registroAnt == null || registroAnt.TipoEvento != registroAnterior.Evento.TipoEvento || registroAnt.FechaHoraHusoGenEvento != registroAnterior.Evento.FechaHoraHusoGenEvento)
                    {
                        retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Encadenamiento_Datos_NoCoinciden, reg));
                        retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Encadenamiento_Datos_NoCoinciden_Anterior, registroAnterior));
                    }
                    try
                    {
                        // This compares the previous hash quoted in the link with the hash stored
                        // in the previous record.
                        if (registroAnt == null || registroAnt.HuellaEvento != registroAnterior.Evento.HuellaEvento)
                        {
                            retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Encadenamiento_Huella_NoCoinciden_Anterior, registroAnterior));
                            retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Encadenamiento_Huella_NoCoinciden, reg));
                        }
                    }
                    catch (Exception)
                    {
                        retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Encadenamiento_Huella_Error, reg));
                    }
                }
                catch (Exception)
                {
                    retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Encadenamiento_Error, reg));
                }
            }
            // comprueba que las fechas de encadenamiento son correctas, anteriores a la actual y a la del encadenamiento
            if ((validationToDo & ValidationProceses.ChainDates) == ValidationProceses.ChainDates)
            {
                try
                {
                    DateTimeOffset fechaAnt = registroAnterior.Evento.FechaHoraHusoGenEvento.ToVeriFactuDatetimeOffsetFromISO8601();
                    DateTimeOffset fecha = reg.Evento.FechaHoraHusoGenEvento.ToVeriFactuDatetimeOffsetFromISO8601();
                    // Allows one minute of skew. With the current event at 10:00:00, a previous
                    // event at 10:00:30 passes, but one at 10:01:30 is flagged.
                    if (fechaAnt > fecha.AddMinutes(1)) { retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Fechas_Posteriores_No_Coinciden, reg)); retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Fechas_Posteriores_No_Coinciden_Anterior, registroAnterior)); }
                    // Compares against the local clock as an instant, so a current event dated in
                    // the future is flagged. This runs even when the line above already flagged
                    // the pair.
                    if (fecha > DateTimeOffset.Now) { retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Fechas_Posteriores_Actual_Error, reg)); }
                }
                catch (Exception)
                {
                    // An unparsable timestamp in either record ends up here.
                    retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Fechas_Posteriores_Error, reg));
                }
            }
        }
        catch (Exception) { retorno.Add(GeneraAnomaliaDesdeRegistro(TaxAnomalyType.Error, reg)); }
        return retorno;
    }

    /// <summary>
    /// Snapshots the record's timestamp, hash and adapted event type, so the anomaly identifies
    /// which record it concerns.
    /// </summary>
    private static TaxEventRegistryAnomaly GeneraAnomaliaDesdeRegistro(TaxAnomalyType tipo, RegistroEvento registroEvento)
    {
        return new()
        {
            TaxAnomaly = tipo,
            FechaHoraHusoEvento = registroEvento.Evento.FechaHoraHusoGenEvento,
            Huella = registroEvento.Evento.HuellaEvento,
            TipoEvento = VeriFactu.RegistroEventos.RegistroEventos.AdaptaTipoEvento(registroEvento.Evento.TipoEvento),
        };
    }
    /// <summary>
    /// This guard makes repeated Dispose calls do nothing.
    /// </summary>
    private bool _disposed = false;

    /// <summary>
    /// Both paths only null the large references so they can be collected. The disposing flag does
    /// not change anything.
    /// </summary>
    protected virtual void Dispose(bool disposing)
    {
        if (_disposed) return;
        _disposed = true;
        XmlZipRegistry = null;
        Hash = null;
        XmlRegistry = null;
        InstallationID = null;
    }

    public void Dispose()
    {
        Dispose(true);
        // The class declares no finalizer, so this call matters only for subclasses that add one.
        GC.SuppressFinalize(this);
    }
}
