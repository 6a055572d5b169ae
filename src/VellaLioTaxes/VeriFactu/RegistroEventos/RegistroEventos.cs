/*
 * Turns one internal tax event into a serialisable VeriFactu event record (RegistroEvento).
 * Generate first builds a VeriFactuHashEvento from the system, seller, event-type and chaining
 * data to get the event fingerprint, then fills an EventoType from the private helpers and wraps
 * it with a fixed schema version. The helpers are pure static translators: they map the program's
 * enums to schema enum items or text codes, convert booleans to S/N and copy identifiers, dates
 * and counts into the generated XML types. The class keeps no state, so calls can be made in any
 * order.
 */
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.Verifactu.RegistroEventos;
using System;
using System.Linq;

namespace VellaLio.Taxes.VeriFactu.RegistroEventos
{
    /// <summary>
    /// Only static members; nothing is cached between calls, so each Generate call builds a fresh
    /// object graph from its arguments alone.
    /// </summary>
    public class RegistroEventos
    {
        /// <summary>
        /// Builds the complete record in three steps: the fingerprint input, the event body that
        /// carries the computed fingerprint, and the version wrapper. generationDateTime is
        /// formatted twice with the same extension, once into the fingerprint input and once into
        /// the body. Both therefore hold the same text, and if either call is changed the stored
        /// timestamp and the hashed timestamp would stop matching. Chaining may be null, which both
        /// the fingerprint input and Obtiene_EncadenamientoType_VeriFactu handle; taxSystemInfo and
        /// its nested objects are dereferenced without checks.
        /// </summary>
        public static RegistroEvento Generate(DateTimeOffset generationDateTime, TaxEventInfo eventInfo, TaxSystemDTO taxSystemInfo)
        {
            // The fingerprint input must exist before EventoType is built, because the body's
            // HuellaEvento is taken from CalcularHash on this object. TipoEvento here is the text
            // code from Obtiene_IDTipoEvento_VeriFactu, not the TipoEventoType enum used in the
            // body. HuellaEvento takes the previous event's hash, or an empty string when there is
            // no chaining, so the same null test decides this field and the Encadenamiento choice.
            VeriFactuHashEvento veriFactuHashEvento = new VeriFactuHashEvento
            {
                NIF_SistemaInf = taxSystemInfo.SoftwareManufacturer.NIF,
                ID = "",
                IdSistemaInformatico = taxSystemInfo.SoftwareInfo.VeriFactuID,
                Version = taxSystemInfo.SoftwareInfo.Version,
                NumeroInstalacion = taxSystemInfo.SoftwareInstallation.InstallationIdentifier,
                NIF_Obligado = taxSystemInfo.SellerInfo.SellerNIF,
                TipoEvento = Obtiene_IDTipoEvento_VeriFactu(eventInfo.EventType),
                HuellaEvento = eventInfo.Chaining?.PreviousEventHash ?? "",
                FechaHoraHusoGenEvento = generationDateTime.ToVeriFactuDatetimeStringISO8601()
            };

            // Every part comes from a helper that reads only its arguments. TipoHuella is always
            // Item01, because SHA_256 is the only value passed and the helper maps everything to
            // Item01. DatosPropiosEvento may end up holding a null Item, depending on the event
            // type. OtrosDatosEvento is copied from eventInfo.OtherData unchanged.
            EventoType eventoType = new EventoType
            {
                SistemaInformatico = Obtiene_SistemaInformaticoType_VeriFactu(taxSystemInfo),
                ObligadoEmision = Obtiene_PersonaFisicaJuridicaESType_VeriFactu(taxSystemInfo.SellerInfo),
                FechaHoraHusoGenEvento = generationDateTime.ToVeriFactuDatetimeStringISO8601(),
                TipoEvento = AdaptaTipoEvento(eventInfo.EventType),
                DatosPropiosEvento = Obtiene_DatosPropiosEventoType_VeriFactu(eventInfo),
                OtrosDatosEvento = eventInfo.OtherData,
                Encadenamiento = Obtiene_EncadenamientoType_VeriFactu(eventInfo.Chaining),
                TipoHuella = Obtiene_TipoHuellaType_VeriFactu(VeriFactuTipoHuella.SHA_256),
                HuellaEvento = veriFactuHashEvento.CalcularHash()
            };

            // IDVersion is fixed to VersionType.Item10 for every record this class produces.
            RegistroEvento registroEvento = new RegistroEvento
            {
                IDVersion = VersionType.Item10,
                Evento = eventoType
            };

            return registroEvento;
        }

        /// <summary>
        /// Copies the software maker's name and NIF, the product name, version and VeriFactu id,
        /// and the installation number, and turns the three capability flags into S or N. The NIF,
        /// VeriFactuID, Version and InstallationIdentifier are the same values Generate feeds into
        /// the fingerprint input, so the serialised system block and the hashed data agree.
        /// </summary>
        private static SistemaInformaticoType Obtiene_SistemaInformaticoType_VeriFactu(TaxSystemDTO taxSystemInfo)
        {
            SistemaInformaticoType sistemaInformatico = new SistemaInformaticoType()
            {
                NombreRazon = taxSystemInfo.SoftwareManufacturer.Name,
                Item = taxSystemInfo.SoftwareManufacturer.NIF,
                NombreSistemaInformatico = taxSystemInfo.SoftwareInfo.SoftwareName,
                Version = taxSystemInfo.SoftwareInfo.Version,
                IdSistemaInformatico = taxSystemInfo.SoftwareInfo.VeriFactuID,
                TipoUsoPosibleSoloVerifactu = Adapta_Bool_SiNoType(taxSystemInfo.SoftwareInfo.VerifactuModeOnly),
                TipoUsoPosibleMultiOT = Adapta_Bool_SiNoType(taxSystemInfo.SoftwareInfo.VerifactuAllowMultipleSellers),
                NumeroInstalacion = taxSystemInfo.SoftwareInstallation.InstallationIdentifier,
                IndicadorMultiplesOT = Adapta_Bool_SiNoType(taxSystemInfo.SoftwareInstallation.InstallationHasMultipleSellers)
            };
            return sistemaInformatico;
        }

        /// <summary>
        /// NombreRazon is whatever SellerInfo.GetFullName returns, and the NIF is the same
        /// SellerNIF used as NIF_Obligado in the fingerprint input.
        /// </summary>
        private static PersonaFisicaJuridicaESType Obtiene_PersonaFisicaJuridicaESType_VeriFactu(SellerInfo sellerInfo)
        {
            PersonaFisicaJuridicaESType personaFisicaJuridicaESType = new PersonaFisicaJuridicaESType()
            {
                NIF = sellerInfo.SellerNIF,
                NombreRazon = sellerInfo.GetFullName()
            };
            return personaFisicaJuridicaESType;
        }

        /// <summary>
        /// Maps each of the eleven TaxEventType members one to one onto a schema code. For example,
        /// ChildProcessEnd becomes Item04 and ExportBillingRecords becomes Item10. Other and any
        /// value outside the list, such as an undefined cast integer, both become Item90, so the
        /// method never throws.
        /// </summary>
        public static TipoEventoType AdaptaTipoEvento(TaxEventType taxEventType)
        {
            return taxEventType switch
            {
                TaxEventType.FailedRecordRecordingAttempt => TipoEventoType.Item01,
                TaxEventType.SoftwareUseOutsideVerifactu => TipoEventoType.Item02,
                TaxEventType.ChildProcessStart => TipoEventoType.Item03,
                TaxEventType.ChildProcessEnd => TipoEventoType.Item04,
                TaxEventType.IncidentsDetectionScan => TipoEventoType.Item05,
                TaxEventType.AnomalyInBillingRecords => TipoEventoType.Item06,
                TaxEventType.AnomalyInEventRecords => TipoEventoType.Item07,
                TaxEventType.BillingRecordsSummary => TipoEventoType.Item08,
                TaxEventType.ExportEventRecords => TipoEventoType.Item09,
                TaxEventType.ExportBillingRecords => TipoEventoType.Item10,
                TaxEventType.Other => TipoEventoType.Item90,
                _ => TipoEventoType.Item90,
            };
        }

        /// <summary>
        /// Inverse of the overload above. For the eleven listed members a round trip returns the
        /// starting value, for example Item07 to AnomalyInEventRecords and back to Item07. Any
        /// TipoEventoType not listed maps to Other.
        /// </summary>
        public static TaxEventType AdaptaTipoEvento(TipoEventoType tipoEvento)
        {
            return tipoEvento switch
            {
                TipoEventoType.Item01 => TaxEventType.FailedRecordRecordingAttempt,
                TipoEventoType.Item02 => TaxEventType.SoftwareUseOutsideVerifactu,
                TipoEventoType.Item03 => TaxEventType.ChildProcessStart,
                TipoEventoType.Item04 => TaxEventType.ChildProcessEnd,
                TipoEventoType.Item05 => TaxEventType.IncidentsDetectionScan,
                TipoEventoType.Item06 => TaxEventType.AnomalyInBillingRecords,
                TipoEventoType.Item07 => TaxEventType.AnomalyInEventRecords,
                TipoEventoType.Item08 => TaxEventType.BillingRecordsSummary,
                TipoEventoType.Item09 => TaxEventType.ExportEventRecords,
                TipoEventoType.Item10 => TaxEventType.ExportBillingRecords,
                TipoEventoType.Item90 => TaxEventType.Other,
                _ => TaxEventType.Other,
            };
        }

        /// <summary>
        /// Picks the VeriFactuTextos entry for a schema event code, using the same eleven codes as
        /// AdaptaTipoEvento. Unlisted codes fall back to the Item90 text, so the result comes from
        /// one of the eleven RE_EVENT_ entries for every input.
        /// </summary>
        public static string AdaptaTipoEventoRegistro(TipoEventoType taxEventType)
        {
            return taxEventType switch
            {
                TipoEventoType.Item01 => VeriFactuTextos.RE_EVENT_01_FailedRecordRecordingAttempt,
                TipoEventoType.Item02 => VeriFactuTextos.RE_EVENT_02_SoftwareUseOutsideVerifactu,
                TipoEventoType.Item03 => VeriFactuTextos.RE_EVENT_03_ChildProcessStart,
                TipoEventoType.Item04 => VeriFactuTextos.RE_EVENT_04_ChildProcessEnd,
                TipoEventoType.Item05 => VeriFactuTextos.RE_EVENT_05_IncidentsDetectionScan,
                TipoEventoType.Item06 => VeriFactuTextos.RE_EVENT_06_AnomalyInBillingRecords,
                TipoEventoType.Item07 => VeriFactuTextos.RE_EVENT_07_AnomalyInEventRecords,
                TipoEventoType.Item08 => VeriFactuTextos.RE_EVENT_08_BillingRecordsSummary,
                TipoEventoType.Item09 => VeriFactuTextos.RE_EVENT_09_ExportEventRecords,
                TipoEventoType.Item10 => VeriFactuTextos.RE_EVENT_10_ExportBillingRecords,
                TipoEventoType.Item90 => VeriFactuTextos.RE_EVENT_90_Other,
                _ => VeriFactuTextos.RE_EVENT_90_Other,
            };
        }

        /// <summary>
        /// Produces the text event-type code that goes only into the fingerprint input in Generate.
        /// It follows the same order as AdaptaTipoEvento, so ChildProcessStart gives
        /// RE_IDT_EVENT_03 here and Item03 in the body. Keep the two switches aligned, or the
        /// hashed type and the serialised type will describe different events.
        /// </summary>
        private static string Obtiene_IDTipoEvento_VeriFactu(TaxEventType taxEventType)
        {
            return taxEventType switch
            {
                TaxEventType.FailedRecordRecordingAttempt => VeriFactuTextos.RE_IDT_EVENT_01_FailedRecordRecordingAttempt,
                TaxEventType.SoftwareUseOutsideVerifactu => VeriFactuTextos.RE_IDT_EVENT_02_SoftwareUseOutsideVerifactu,
                TaxEventType.ChildProcessStart => VeriFactuTextos.RE_IDT_EVENT_03_ChildProcessStart,
                TaxEventType.ChildProcessEnd => VeriFactuTextos.RE_IDT_EVENT_04_ChildProcessEnd,
                TaxEventType.IncidentsDetectionScan => VeriFactuTextos.RE_IDT_EVENT_05_IncidentsDetectionScan,
                TaxEventType.AnomalyInBillingRecords => VeriFactuTextos.RE_IDT_EVENT_06_AnomalyInBillingRecords,
                TaxEventType.AnomalyInEventRecords => VeriFactuTextos.RE_IDT_EVENT_07_AnomalyInEventRecords,
                TaxEventType.BillingRecordsSummary => VeriFactuTextos.RE_IDT_EVENT_08_BillingRecordsSummary,
                TaxEventType.ExportEventRecords => VeriFactuTextos.RE_IDT_EVENT_09_ExportEventRecords,
                TaxEventType.ExportBillingRecords => VeriFactuTextos.RE_IDT_EVENT_10_ExportBillingRecords,
                TaxEventType.Other => VeriFactuTextos.RE_IDT_EVENT_90_Other,
                _ => VeriFactuTextos.RE_IDT_EVENT_90_Other,
            };
        }

        /// <summary>
        /// Both arms return Item01, so the result is Item01 whatever value is passed.
        /// </summary>
        private static TipoHuellaType Obtiene_TipoHuellaType_VeriFactu(VeriFactuTipoHuella veriFactuTipoHuella)
        {
            return veriFactuTipoHuella switch
            {
                VeriFactuTipoHuella.SHA_256 => TipoHuellaType.Item01,
                _ => TipoHuellaType.Item01,
            };
        }

        /// <summary>
        /// true gives S and false gives N; every flag in this class goes through here.
        /// </summary>
        private static SiNoType Adapta_Bool_SiNoType(bool valor)
        {
            return valor ? SiNoType.S : SiNoType.N;
        }

        /// <summary>
        /// Returns the chaining block. When there is no previous event it holds a text marker, and
        /// otherwise it holds a reference to the previous event.
        /// </summary>
        private static EncadenamientoType Obtiene_EncadenamientoType_VeriFactu(ChainingTaxEventInfo chaining)
        {
            EncadenamientoType encadenamientoType = new EncadenamientoType();

            switch (chaining)
            {
                // A null chaining marks the record as the first in its chain. Item then holds the
                // RE_Chaining_PrimerRegistro text instead of an object.
                case null:
                    encadenamientoType.Item = VeriFactuTextos.RE_Chaining_PrimerRegistro;
                    break;

                // Identifies the previous event by its type (mapped through AdaptaTipoEvento), its
                // date-time-zone value copied as given, and its hash. The hash is the same
                // PreviousEventHash that Generate puts into the fingerprint input.
                default:
                    encadenamientoType.Item = new RegEventoAntType
                    {
                        TipoEvento = AdaptaTipoEvento(chaining.PreviousEventType),
                        FechaHoraHusoGenEvento = chaining.PreviousEventDateTimeZone,
                        HuellaEvento = chaining.PreviousEventHash
                    };
                    break;
            }

            return encadenamientoType;
        }

        /// <summary>
        /// Chooses the event-specific payload for DatosPropiosEvento from eventInfo.EventType. Each
        /// builder reads a different group of TaxEventInfo fields, so the fields a caller must fill
        /// depend on the event type.
        /// </summary>
        private static DatosPropiosEventoType Obtiene_DatosPropiosEventoType_VeriFactu(TaxEventInfo eventInfo)
        {
            DatosPropiosEventoType datosPropiosEvento = new DatosPropiosEventoType();

            // FailedRecordRecordingAttempt, SoftwareUseOutsideVerifactu, AnomalyInEventRecords,
            // Other and any unlisted value leave Item null. The six remaining types each select
            // the one builder named in their case, exactly as written, for example
            // BillingRecordsSummary to the billing export payload and ExportBillingRecords to the
            // event summary payload.
            switch (eventInfo.EventType)
            {
                case TaxEventType.FailedRecordRecordingAttempt:
                    datosPropiosEvento.Item = null;
                    break;

                case TaxEventType.SoftwareUseOutsideVerifactu:
                    datosPropiosEvento.Item = null;
                    break;

                case TaxEventType.ChildProcessStart:
                    datosPropiosEvento.Item = Obtiene_LanzamientoProcesoDeteccionAnomaliasRegFacturacionDatos_VeriFactu(eventInfo);
                    break;

                case TaxEventType.ChildProcessEnd:
                    datosPropiosEvento.Item = Obtiene_DeteccionAnomaliasRegFacturacionType_VeriFactu(eventInfo);
                    break;

                case TaxEventType.IncidentsDetectionScan:
                    datosPropiosEvento.Item = Obtiene_LanzamientoProcesoDeteccionAnomaliasRegEventoType_VeriFactu(eventInfo);
                    break;

                case TaxEventType.AnomalyInBillingRecords:
                    datosPropiosEvento.Item = Obtiene_DeteccionAnomaliasRegEventoType_VeriFactu(eventInfo);
                    break;

                case TaxEventType.AnomalyInEventRecords:
                    datosPropiosEvento.Item = null;
                    break;

                case TaxEventType.BillingRecordsSummary:
                    datosPropiosEvento.Item = Obtiene_ExportacionRegFacturacionPeriodoType_VeriFactu(eventInfo);
                    break;

                case TaxEventType.ExportEventRecords:
                    datosPropiosEvento.Item = Obtiene_ExportacionRegEventoPeriodoType_VeriFactu(eventInfo);
                    break;

                case TaxEventType.ExportBillingRecords:
                    datosPropiosEvento.Item = Obtiene_ResumenEventosType_VeriFactu(eventInfo);
                    break;

                case TaxEventType.Other:
                    datosPropiosEvento.Item = null;
                    break;

                default:
                    datosPropiosEvento.Item = null;
                    break;
            }

            return datosPropiosEvento;
        }

        /// <summary>
        /// Fills the four S/N check flags and their record counts for a detection run over billing
        /// records. Each count is written through ToString, so an integer count of 120 becomes
        /// "120". It reads the same CheckX and CheckXNum fields as the event-record variant below;
        /// only the target element names differ.
        /// </summary>
        private static LanzamientoProcesoDeteccionAnomaliasRegFacturacionType Obtiene_LanzamientoProcesoDeteccionAnomaliasRegFacturacionDatos_VeriFactu(TaxEventInfo eventInfo)
        {
            LanzamientoProcesoDeteccionAnomaliasRegFacturacionType lanzamientoProcesoDeteccionAnomaliasRegFacturacionDatos = new LanzamientoProcesoDeteccionAnomaliasRegFacturacionType
            {
                RealizadoProcesoSobreIntegridadHuellasRegFacturacion = Adapta_Bool_SiNoType(eventInfo.CheckHashIntegrity),
                NumeroDeRegistrosFacturacionProcesadosSobreIntegridadHuellas = eventInfo.CheckHashIntegrityNum.ToString(),
                RealizadoProcesoSobreIntegridadFirmasRegFacturacion = Adapta_Bool_SiNoType(eventInfo.CheckSignatureIntegrity),
                NumeroDeRegistrosFacturacionProcesadosSobreIntegridadFirmas = eventInfo.CheckSignatureIntegrityNum.ToString(),
                RealizadoProcesoSobreTrazabilidadCadenaRegFacturacion = Adapta_Bool_SiNoType(eventInfo.CheckChainTraceability),
                NumeroDeRegistrosFacturacionProcesadosSobreTrazabilidadCadena = eventInfo.CheckChainTraceabilityNum.ToString(),
                RealizadoProcesoSobreTrazabilidadFechasRegFacturacion = Adapta_Bool_SiNoType(eventInfo.CheckDateTraceability),
                NumeroDeRegistrosFacturacionProcesadosSobreTrazabilidadFechas = eventInfo.CheckDateTraceabilityNum.ToString()
            };
            return lanzamientoProcesoDeteccionAnomaliasRegFacturacionDatos;
        }

        /// <summary>
        /// Describes an anomaly in one billing record. The anomaly kind goes through
        /// AdaptaTipoAnomaliaType, and the record is identified by seller id, document number and
        /// issue date. The date is formatted with ToFechaVeriFactuString, and AnomalyOtherData is
        /// copied unchanged.
        /// </summary>
        private static DeteccionAnomaliasRegFacturacionType Obtiene_DeteccionAnomaliasRegFacturacionType_VeriFactu(TaxEventInfo eventInfo)
        {
            DeteccionAnomaliasRegFacturacionType deteccionAnomaliasRegFacturacionType = new DeteccionAnomaliasRegFacturacionType
            {
                TipoAnomalia = AdaptaTipoAnomaliaType(eventInfo.AnomalyType),
                RegistroFacturacionAnomalo = new IDFacturaExpedidaType
                {
                    IDEmisorFactura = eventInfo.AnomalySellerID,
                    NumSerieFactura = eventInfo.AnomalyDocumentID,
                    FechaExpedicionFactura = eventInfo.AnomalyDocumentDate.ToFechaVeriFactuString()
                },
                OtrosDatosAnomalia = eventInfo.AnomalyOtherData
            };
            return deteccionAnomaliasRegFacturacionType;
        }

        /// <summary>
        /// Same source fields and conversions as the billing-record launch payload, written into
        /// the event-record element names. A caller filling CheckHashIntegrity and related fields
        /// gets identical values in whichever payload the event type selects.
        /// </summary>
        private static LanzamientoProcesoDeteccionAnomaliasRegEventoType Obtiene_LanzamientoProcesoDeteccionAnomaliasRegEventoType_VeriFactu(TaxEventInfo eventInfo)
        {
            LanzamientoProcesoDeteccionAnomaliasRegEventoType lanzamientoProcesoDeteccionAnomaliasRegEventoType = new LanzamientoProcesoDeteccionAnomaliasRegEventoType
            {
                RealizadoProcesoSobreIntegridadHuellasRegEvento = Adapta_Bool_SiNoType(eventInfo.CheckHashIntegrity),
                NumeroDeRegistrosEventoProcesadosSobreIntegridadHuellas = eventInfo.CheckHashIntegrityNum.ToString(),
                RealizadoProcesoSobreIntegridadFirmasRegEvento = Adapta_Bool_SiNoType(eventInfo.CheckSignatureIntegrity),
                NumeroDeRegistrosEventoProcesadosSobreIntegridadFirmas = eventInfo.CheckSignatureIntegrityNum.ToString(),
                RealizadoProcesoSobreTrazabilidadCadenaRegEvento = Adapta_Bool_SiNoType(eventInfo.CheckChainTraceability),
                NumeroDeRegistrosEventoProcesadosSobreTrazabilidadCadena = eventInfo.CheckChainTraceabilityNum.ToString(),
                RealizadoProcesoSobreTrazabilidadFechasRegEvento = Adapta_Bool_SiNoType(eventInfo.CheckDateTraceability),
                NumeroDeRegistrosEventoProcesadosSobreTrazabilidadFechas = eventInfo.CheckDateTraceabilityNum.ToString()
            };
            return lanzamientoProcesoDeteccionAnomaliasRegEventoType;
        }

        /// <summary>
        /// Identifies the anomalous event by its mapped type, date-time-zone value and hash, in the
        /// same way Obtiene_EncadenamientoType_VeriFactu identifies the previous event.
        /// </summary>
        private static DeteccionAnomaliasRegEventoType Obtiene_DeteccionAnomaliasRegEventoType_VeriFactu(TaxEventInfo eventInfo)
        {
            DeteccionAnomaliasRegEventoType deteccionAnomaliasRegEventoType = new DeteccionAnomaliasRegEventoType
            {
                TipoAnomalia = AdaptaTipoAnomaliaType(eventInfo.AnomalyType),
                RegEventoAnomalo = new RegEventoType
                {
                    TipoEvento = AdaptaTipoEvento(eventInfo.AnomalyEventType),
                    FechaHoraHusoEvento = eventInfo.AnomalyEventDateTimeZone,
                    HuellaEvento = eventInfo.AnomalyEventHash
                },
                OtrosDatosAnomalia = eventInfo.AnomalyOtherData
            };
            return deteccionAnomaliasRegEventoType;
        }

        /// <summary>
        /// Builds the event summary payload. It needs eventInfo.Summary and its EventSummaryList to
        /// be set, because a null in either throws NullReferenceException when dereferenced.
        /// </summary>
        private static ResumenEventosType Obtiene_ResumenEventosType_VeriFactu(TaxEventInfo eventInfo)
        {
            TaxEventInfoSummary taxEventInfoSummary = eventInfo.Summary;

            // Each summary entry becomes one TipoEventoAgrType, with its type mapped through
            // AdaptaTipoEvento and its count as text. ToList materialises the projection here, so
            // later changes to EventSummaryList do not affect the built object. The annulment
            // count is always the fixed RE_SinAnulaciones text, and both totals use
            // ToVeriFactuString2D formatting.
            ResumenEventosType resumenEventosType = new ResumenEventosType
            {
                TipoEvento = taxEventInfoSummary.EventSummaryList.Select(item => new TipoEventoAgrType
                {
                    TipoEvento = AdaptaTipoEvento(item.EventType),
                    NumeroDeEventos = item.NumberOfEvents.ToString()
                }).ToList(),
                RegistroFacturacionInicialPeriodo = new IDFacturaExpedidaHuellaType
                {
                    IDEmisorFactura = taxEventInfoSummary.InitSellerID,
                    NumSerieFactura = taxEventInfoSummary.InitDocumentID,
                    FechaExpedicionFactura = taxEventInfoSummary.InitDocumentDate.ToFechaVeriFactuString(),
                    Huella = taxEventInfoSummary.InitDocumentHash
                },
                RegistroFacturacionFinalPeriodo = new IDFacturaExpedidaHuellaType
                {
                    IDEmisorFactura = taxEventInfoSummary.EndSellerID,
                    NumSerieFactura = taxEventInfoSummary.EndDocumentID,
                    FechaExpedicionFactura = taxEventInfoSummary.EndDocumentDate.ToFechaVeriFactuString(),
                    Huella = taxEventInfoSummary.EndDocumentHash
                },
                NumeroDeRegistrosFacturacionAltaGenerados = taxEventInfoSummary.NumberOfRegistries.ToString(),
                NumeroDeRegistrosFacturacionAnulacionGenerados = VeriFactuTextos.RE_SinAnulaciones,
                SumaCuotaTotalAlta = taxEventInfoSummary.TotalTax.ToVeriFactuString2D(),
                SumaImporteTotalAlta = taxEventInfoSummary.TotalBilling.ToVeriFactuString2D()
            };
            return resumenEventosType;
        }

        /// <summary>
        /// Builds the event-record export payload. The period bounds and the first and last events'
        /// date-time values are copied as given, while the event types are mapped through
        /// AdaptaTipoEvento. ExportNumberOfItems and ExportStopPreserving are the same fields the
        /// billing export payload reads, so one TaxEventInfo carries a single count and a single
        /// flag for either kind of export.
        /// </summary>
        private static ExportacionRegEventoPeriodoType Obtiene_ExportacionRegEventoPeriodoType_VeriFactu(TaxEventInfo eventInfo)
        {
            ExportacionRegEventoPeriodoType exportacionRegEventoPeriodoType = new ExportacionRegEventoPeriodoType
            {
                FechaHoraHusoInicioPeriodoExport = eventInfo.ExportInitDateTimeZone,
                FechaHoraHusoFinPeriodoExport = eventInfo.ExportEndDateTimeZone,
                RegistroEventoInicialPeriodo = new RegEventoType
                {
                    TipoEvento = AdaptaTipoEvento(eventInfo.ExportEventInitType),
                    FechaHoraHusoEvento = eventInfo.ExportEventInitDateTimeZone,
                    HuellaEvento = eventInfo.ExportEventInitHash
                },
                RegistroEventoFinalPeriodo = new RegEventoType
                {
                    TipoEvento = AdaptaTipoEvento(eventInfo.ExportEventEndType),
                    FechaHoraHusoEvento = eventInfo.ExportEventEndDateTimeZone,
                    HuellaEvento = eventInfo.ExportEventEndHash
                },
                NumeroDeRegEventoExportados = eventInfo.ExportNumberOfItems.ToString(),
                RegEventoExportadosDejanDeConservarse = Adapta_Bool_SiNoType(eventInfo.ExportStopPreserving)
            };

            return exportacionRegEventoPeriodoType;
        }

        /// <summary>
        /// Builds the billing-record export payload. The first and last invoices are each
        /// identified by seller, number, formatted date and hash, the totals use
        /// ToVeriFactuString2D, and the annulment count is always RE_SinAnulaciones. It shares
        /// ExportInitDateTimeZone, ExportEndDateTimeZone, ExportNumberOfItems and
        /// ExportStopPreserving with the event export payload.
        /// </summary>
        private static ExportacionRegFacturacionPeriodoType Obtiene_ExportacionRegFacturacionPeriodoType_VeriFactu(TaxEventInfo eventInfo)
        {
            ExportacionRegFacturacionPeriodoType exportacionRegFacturacionPeriodoType = new ExportacionRegFacturacionPeriodoType
            {
                FechaHoraHusoInicioPeriodoExport = eventInfo.ExportInitDateTimeZone,
                FechaHoraHusoFinPeriodoExport = eventInfo.ExportEndDateTimeZone,
                RegistroFacturacionInicialPeriodo = new IDFacturaExpedidaHuellaType
                {
                    IDEmisorFactura = eventInfo.ExportBillingInitSellerID,
                    NumSerieFactura = eventInfo.ExportBillingInitDocumentID,
                    FechaExpedicionFactura = eventInfo.ExportBillingInitDocumentDate.ToFechaVeriFactuString(),
                    Huella = eventInfo.ExportBillingInitDocumentHash
                },
                RegistroFacturacionFinalPeriodo = new IDFacturaExpedidaHuellaType
                {
                    IDEmisorFactura = eventInfo.ExportBillingEndSellerID,
                    NumSerieFactura = eventInfo.ExportBillingEndDocumentID,
                    FechaExpedicionFactura = eventInfo.ExportBillingEndDocumentDate.ToFechaVeriFactuString(),
                    Huella = eventInfo.ExportBillingEndDocumentHash
                },
                NumeroDeRegistrosFacturacionAltaExportados = eventInfo.ExportNumberOfItems.ToString(),
                SumaImporteTotalAlta = eventInfo.ExportTotalBilling.ToVeriFactuString2D(),
                SumaCuotaTotalAlta = eventInfo.ExportTotalTax.ToVeriFactuString2D(),
                NumeroDeRegistrosFacturacionAnulacionExportados = VeriFactuTextos.RE_SinAnulaciones,
                RegistrosFacturacionExportadosDejanDeConservarse = Adapta_Bool_SiNoType(eventInfo.ExportStopPreserving)
            };
            return exportacionRegFacturacionPeriodoType;
        }

        /// <summary>
        /// Maps fifteen named anomaly kinds to codes Item01 through Item15 in listed order, for
        /// example EventSignatureCheckFailure to Item06. OtherIntegrityCheckFailure and any
        /// unlisted value become Item90.
        /// </summary>
        private static TipoAnomaliaType AdaptaTipoAnomaliaType(TaxAnomalyType tipoEvento)
        {
            return tipoEvento switch
            {
                TaxAnomalyType.InvoiceIntegrityCheckFailure => TipoAnomaliaType.Item01,
                TaxAnomalyType.InvoiceSignatureCheckFailure => TipoAnomaliaType.Item02,
                TaxAnomalyType.InvoiceChainTraceabilityCheckFailure => TipoAnomaliaType.Item03,
                TaxAnomalyType.InvoiceDateTraceabilityCheckFailure => TipoAnomaliaType.Item04,
                TaxAnomalyType.EventIntegrityCheckFailure => TipoAnomaliaType.Item05,
                TaxAnomalyType.EventSignatureCheckFailure => TipoAnomaliaType.Item06,
                TaxAnomalyType.EventChainTraceabilityCheckFailure => TipoAnomaliaType.Item07,
                TaxAnomalyType.EventDateTraceabilityCheckFailure => TipoAnomaliaType.Item08,
                TaxAnomalyType.InvoiceIntegrityCheckFailureThirdParty => TipoAnomaliaType.Item09,
                TaxAnomalyType.InvoiceSignatureCheckFailureThirdParty => TipoAnomaliaType.Item10,
                TaxAnomalyType.InvoiceChainTraceabilityCheckFailureThirdParty => TipoAnomaliaType.Item11,
                TaxAnomalyType.InvoiceDateTraceabilityCheckFailureThirdParty => TipoAnomaliaType.Item12,
                TaxAnomalyType.EventIntegrityCheckFailureThirdParty => TipoAnomaliaType.Item13,
                TaxAnomalyType.EventSignatureCheckFailureThirdParty => TipoAnomaliaType.Item14,
                TaxAnomalyType.EventChainTraceabilityCheckFailureThirdParty => TipoAnomaliaType.Item15,
                TaxAnomalyType.OtherIntegrityCheckFailure => TipoAnomaliaType.Item90,
                _ => TipoAnomaliaType.Item90,
            };
        }
    }
}
