// Texts that VeriFactu/RegistroEventos/RegistroEventos.cs names (class VeriFactuTextos), which no file of Back end
// holds. The RE_IDT_EVENT_* values are the event type codes of the agency's public event schema (EventosSIF.xsd,
// TipoEventoType: 01..10, 90), which enter the event hash; RE_EVENT_* describe each type; RE_Chaining_PrimerRegistro
// is the schema's "PrimerEvento" value (S); RE_SinAnulaciones the count of cancellation records (none).
namespace VellaLio.Taxes.VeriFactu.RegistroEventos;

public static class VeriFactuTextos
{
    public const string RE_IDT_EVENT_01_FailedRecordRecordingAttempt = "01";
    public const string RE_IDT_EVENT_02_SoftwareUseOutsideVerifactu = "02";
    public const string RE_IDT_EVENT_03_ChildProcessStart = "03";
    public const string RE_IDT_EVENT_04_ChildProcessEnd = "04";
    public const string RE_IDT_EVENT_05_IncidentsDetectionScan = "05";
    public const string RE_IDT_EVENT_06_AnomalyInBillingRecords = "06";
    public const string RE_IDT_EVENT_07_AnomalyInEventRecords = "07";
    public const string RE_IDT_EVENT_08_BillingRecordsSummary = "08";
    public const string RE_IDT_EVENT_09_ExportEventRecords = "09";
    public const string RE_IDT_EVENT_10_ExportBillingRecords = "10";
    public const string RE_IDT_EVENT_90_Other = "90";

    public const string RE_EVENT_01_FailedRecordRecordingAttempt = "Intento fallido de registro";
    public const string RE_EVENT_02_SoftwareUseOutsideVerifactu = "Uso del sistema fuera de VERI*FACTU";
    public const string RE_EVENT_03_ChildProcessStart = "Inicio de proceso";
    public const string RE_EVENT_04_ChildProcessEnd = "Fin de proceso";
    public const string RE_EVENT_05_IncidentsDetectionScan = "Lanzamiento de detección de anomalías";
    public const string RE_EVENT_06_AnomalyInBillingRecords = "Anomalía en registros de facturación";
    public const string RE_EVENT_07_AnomalyInEventRecords = "Anomalía en registros de evento";
    public const string RE_EVENT_08_BillingRecordsSummary = "Resumen de registros de facturación";
    public const string RE_EVENT_09_ExportEventRecords = "Exportación de registros de evento";
    public const string RE_EVENT_10_ExportBillingRecords = "Exportación de registros de facturación";
    public const string RE_EVENT_90_Other = "Otro evento";

    public const string RE_Chaining_PrimerRegistro = "S";
    public const string RE_SinAnulaciones = "0";
}
