/*
 * Holds one tax registry record for an invoice: its zipped XML, hash, QR, cloud-submission results
 * and the identity and hash of the previous document in its chain. RegistroNeutro builds a
 * placeholder record from a fiscal document, and Clone copies a record field by field.
 * CanBeProcessedBy and GroupIdentifier let callers pick pending records for a sending mode and
 * group them by seller, owner, installation, control version and test mode. ComputeClodstatus
 * advances CloudStatus after each web-service answer, and ExtensionGet and ExtensionEdit decode
 * and re-encode the zipped Extension blob. ValidateIntegrity checks a registration's own hash and
 * signature and its link to the previous registration.
 */
using System.ComponentModel.DataAnnotations.Schema;
using VellaLio.Taxes.VeriFactu;
namespace VellaLio.Taxes;



public class TaxRegistry : IDisposable
{
    public required int ID { get; set; }
    public required bool Pending { get; set; }
    public required string SellerNIF { get; set; }
    public required string OwnerID { get; set; }
    public required string InstallationID { get; set; }
    public required FiscalControlVersionID FiscalControlVersionID { get; set; }
    public required bool TestMode { get; set; }
    /// <summary>
    /// FCR is a public field, not a property, unlike most neighbouring members; Clone copies it
    /// explicitly.
    /// </summary>
    public required bool FCR;
    public required TaxSendingMode TaxSendingMode { get; set; }
    public required string RequirementCode { get; set; }
    public required bool IsCanceled { get; set; }
    public required bool DelayedSend { get; set; }
    public required bool ExternalSync { get; set; }
    public required string InvoiceSeriesNumber { get; set; }
    public required string InvoiceSeries { get; set; }
    public required int InvoiceNumber { get; set; }
    /// <summary>
    /// Holds the clock part of the creation time without its offset; the offset is kept separately
    /// in GenerationOffsetHours.
    /// </summary>
    public required DateTime GenerationDateTime { get; set; }
    public required int GenerationOffsetHours { get; set; }

    /// <summary>
    /// Registry XML kept as compressed bytes; ForceDebugSchemaError and AddExtensionId read it
    /// through ZipUtils, and Dispose sets it to null.
    /// </summary>
    public required byte[] XmlZipRegistry { get; set; }

    [NotMapped]
    /// <summary>
    /// Solo se usa para leer datos, nunca para guardar
    /// </summary>
    public required System.Xml.XmlDocument XmlRegistry;

    public required string Hash { get; set; }
    public required string QR { get; set; }        
    public required string DocumentIdentifier { get; set; }
    public required string DocumentIdentifierSub1 { get; set; }
    public required string DocumentIdentifierSub2 { get; set; }
    public required CloudStatus CloudStatus { get; set; }

    public DateTime? CloudPresentationDate { get; set; }
    /// <summary>
    /// These four cloud result strings start as empty text rather than null unless a creator or
    /// Clone sets them.
    /// </summary>
    public string? CloudTrackingCode { get; set; } = "";
    public string? CloudErrorCode { get; set; } = "";
    public string? CloudErrorMessage { get; set; } = "";
    public string? CloudDuplicateId { get; set; } = "";
    public required string PreviousDocSeriesNumber { get; set; }
    public required string PreviousDocSeries { get; set; }
    public required int PreviousDocNumber { get; set; }
    /// <summary>
    /// Null in records built by RegistroNeutro, where there is no previous document.
    /// </summary>
    public required DateOnly? PreviousDocIssueDate { get; set; }
    public required string PreviousDocHash { get; set; }
    public required string Corrections { get; set; }
    /// <summary>
    /// Zipped serialized TaxRegistryExtension; a null value is read by ExtensionGet as an empty
    /// extension.
    /// </summary>
    public required byte[] Extension { get; set; }

    /// <summary>
    /// Importe and Cuota are NotMapped fields, so they exist only in memory and are set to zero by
    /// RegistroNeutro.
    /// </summary>
    [NotMapped]
    public required decimal Importe;

    [NotMapped]
    public required decimal Cuota;

    /// <summary>
    /// Computed from FiscalControlVersionID on each read and never stored.
    /// </summary>
    [NotMapped]
    public bool TaxControlEnabled => FiscalControlVersionID.TaxControlEnabled();

    /// <summary>
    /// Builds a non-VeriFactu placeholder record that is not pending, is in test mode, has no
    /// sending mode and has CloudStatus NotApplicable; a null document or missing invoicing data
    /// falls back to empty strings, 0 and DateTime.MinValue. Only whole offset hours are kept: a
    /// creation time at +05:30 stores 5. RequirementCode, XmlRegistry, Corrections and Extension
    /// are left null.
    /// </summary>
    public static TaxRegistry RegistroNeutro(FiscalDocument fiscalDocument)
    {
        var registro = new TaxRegistry()
        {
            ID = 0,
            Pending = false,
            SellerNIF = fiscalDocument?.InvoicingInformation?.SellerNIF??"",
            OwnerID = "",
            InstallationID = "",
            FiscalControlVersionID = FiscalControlVersionID.NO_VERI_FACTU,
            TestMode = true,
            FCR = false,
            TaxSendingMode = TaxSendingMode.None,
            RequirementCode = null,
            IsCanceled = false,
            DelayedSend = false,
            ExternalSync = false,
            InvoiceSeriesNumber = fiscalDocument?.InvoicingInformation?.InvoiceNumberSeries?.UnitaryString??"",
            InvoiceSeries = fiscalDocument?.InvoicingInformation?.InvoiceSeries??"",
            InvoiceNumber = fiscalDocument?.InvoicingInformation?.InvoiceNumber??0,
            GenerationDateTime = fiscalDocument?.InvoicingInformation?.CreationDateTime.DateTime ?? DateTime.MinValue,
            GenerationOffsetHours = fiscalDocument?.InvoicingInformation?.CreationDateTime.Offset.Hours ?? 0,
            XmlZipRegistry = [],
            XmlRegistry = null,
            Hash = "",
            QR = "",
            DocumentIdentifier = "",
            DocumentIdentifierSub1 = "",
            DocumentIdentifierSub2 = "",
            CloudStatus = CloudStatus.NotApplicable,
            PreviousDocSeriesNumber = "",
            PreviousDocSeries = "",
            PreviousDocNumber = 0,
            PreviousDocIssueDate = null,
            PreviousDocHash = "",
            Corrections = null,
            Extension = null,
            Importe = 0,
            Cuota = 0
        };
        return registro;
    }

    /// <summary>
    /// Joins seller, owner, installation, the numeric control version and the test flag with '~';
    /// seller "B1", empty owner, installation "X" and TestMode true give "B1~~X~" plus the version
    /// number plus "~True". Records with equal keys differ in none of these five values.
    /// </summary>
    public string GroupIdentifier()
    {
        return $"{SellerNIF}~{OwnerID}~{InstallationID}~{(int)FiscalControlVersionID}~{TestMode}";
    }

    /// <summary>
    /// Records that are not pending, or whose version is NO_VERI_FACTU, are never processable.
    /// Otherwise the requested mode is compared with this record's TaxSendingMode: a None request
    /// accepts any record mode except EmailRequest, Hash and Cloud accept only the same mode, and
    /// EmailRequest also needs a non-empty requirement code equal to this record's RequirementCode.
    /// Example: request EmailRequest with code "R7" on a pending VeriFactu record in EmailRequest
    /// mode with code "R7" gives true, and with code "R8" gives false.
    /// </summary>
    public bool CanBeProcessedBy(TaxSendingMode taxSendingMode, string requirementCode)
    {
        if (!Pending) return false;
        switch (FiscalControlVersionID)
        {
            case FiscalControlVersionID.NO_VERI_FACTU:
                return false;
            default:
                switch (taxSendingMode)
                {
                    case TaxSendingMode.None: return TaxSendingMode != TaxSendingMode.EmailRequest;
                    case TaxSendingMode.Hash: return TaxSendingMode == TaxSendingMode.Hash;
                    case TaxSendingMode.Cloud: return TaxSendingMode == TaxSendingMode.Cloud;
                    case TaxSendingMode.EmailRequest:
                        return requirementCode != null && requirementCode != "" && TaxSendingMode == TaxSendingMode.EmailRequest && requirementCode == RequirementCode;
                    default: return false;
                }
        }
    }

    /// <summary>
    /// A record in NotApplicable or SentError is treated as not yet delivered, so the answer maps
    /// to Sent, SentPartial or SentError; any other current status maps the answer to Copy,
    /// CopyPartial or CopyError. An answer outside the three listed values leaves CloudStatus
    /// unchanged.
    /// </summary>
    public void ComputeClodstatus(WebService.EstadoEnvio lastOperationStatus)
    {
        if(CloudStatus==CloudStatus.NotApplicable || CloudStatus == CloudStatus.SentError)
        {
            switch(lastOperationStatus)
            {
                case WebService.EstadoEnvio.Correcto: this.CloudStatus = CloudStatus.Sent; break;
                case WebService.EstadoEnvio.ParcialmenteCorrecto: this.CloudStatus = CloudStatus.SentPartial; break;
                case WebService.EstadoEnvio.Incorrecto: this.CloudStatus = CloudStatus.SentError; break;
            }
        }
        else
        {
            switch(lastOperationStatus)
            {
                case WebService.EstadoEnvio.Correcto: this.CloudStatus = CloudStatus.Copy; break;
                case WebService.EstadoEnvio.ParcialmenteCorrecto: this.CloudStatus = CloudStatus.CopyPartial; break;
                case WebService.EstadoEnvio.Incorrecto: this.CloudStatus = CloudStatus.CopyError; break;
            }
        }
    }

    /// <summary>
    /// Unzips the stored XML, appends an unclosed element and zips the result back, so the stored
    /// registry is no longer well-formed XML.
    /// </summary>
    public void ForceDebugSchemaError()
    {
        string xmlStr = ZipUtils.UnzipBytes(XmlZipRegistry);
        xmlStr += "<ESTO_ESTA_MAL ASCCCCCCCC=\"asdasdasd\">";
        XmlZipRegistry = ZipUtils.ZipString(xmlStr);
    }

    /// <summary>
    /// Copies every field, but the byte arrays and the XmlDocument are reference types, so the
    /// clone shares them with this record; changing their contents affects both, while assigning a
    /// new array to one does not.
    /// </summary>
    public TaxRegistry Clone()
    {
        var registro = new TaxRegistry()
        {
            ID = ID,
            Pending = Pending,
            SellerNIF = SellerNIF,
            OwnerID = OwnerID,
            InstallationID = InstallationID,
            FiscalControlVersionID = FiscalControlVersionID,
            TestMode = TestMode,
            FCR = FCR,
            TaxSendingMode = TaxSendingMode,
            RequirementCode = RequirementCode,
            IsCanceled = IsCanceled,
            DelayedSend = DelayedSend,
            ExternalSync = ExternalSync,
            InvoiceSeriesNumber = InvoiceSeriesNumber,
            InvoiceSeries = InvoiceSeries,
            InvoiceNumber = InvoiceNumber,
            GenerationDateTime = GenerationDateTime,
            GenerationOffsetHours = GenerationOffsetHours,
            XmlZipRegistry = XmlZipRegistry,
            XmlRegistry = XmlRegistry,
            Hash = Hash,
            QR = QR,
            DocumentIdentifier = DocumentIdentifier,
            DocumentIdentifierSub1 = DocumentIdentifierSub1,
            DocumentIdentifierSub2 = DocumentIdentifierSub2,
            CloudStatus = CloudStatus,
            CloudPresentationDate = CloudPresentationDate,
            CloudTrackingCode = CloudTrackingCode,
            CloudErrorCode = CloudErrorCode,
            CloudErrorMessage = CloudErrorMessage,
            CloudDuplicateId = CloudDuplicateId,
            PreviousDocSeriesNumber = PreviousDocSeriesNumber,
            PreviousDocSeries = PreviousDocSeries,
            PreviousDocNumber = PreviousDocNumber,
            PreviousDocIssueDate = PreviousDocIssueDate,
            PreviousDocHash = PreviousDocHash,
            Corrections = Corrections,
            Extension = Extension,
            Importe = Importe,
            Cuota = Cuota
        };
        return registro;
    }



    /// <summary>
    /// Snapshots the current result fields (XML, hash, QR, identifiers and cloud results) as one
    /// more entry in the extension's PreviousResults list, so later sends can overwrite these
    /// fields while the extension keeps earlier values.
    /// </summary>
    internal void AddExtensionId(Shared.ICmdSerialization c)
    {
        this.ExtensionEdit(c, (extension =>
        {
            extension.PreviousResults.Add(new Shared.TaxRegistryOld()
            {
                XmlZipRegistry=XmlZipRegistry,
                Hash = Hash,
                QR = QR,
                DocumentIdentifier = DocumentIdentifier,
                DocumentIdentifierSub1 = DocumentIdentifierSub1,
                DocumentIdentifierSub2 = DocumentIdentifierSub2,
                CloudStatus = CloudStatus,
                CloudPresentationDate = CloudPresentationDate,
                CloudTrackingCode = CloudTrackingCode,
                CloudErrorCode = CloudErrorCode,
                CloudErrorMessage = CloudErrorMessage,
                CloudDuplicateId = CloudDuplicateId,
            });
        }));
    }


    /// <summary>
    /// Editar la extensión, se salva automáticamente en el compessedData
    /// </summary>
    public void ExtensionEdit(Shared.ICmdSerialization serialization, Action<Shared.TaxRegistryExtension> editAction)
    {
        // Reads the current extension, lets the caller change it, then serializes and zips it back
        // into Extension; the assignment is the last step, so any exception is swallowed and
        // leaves Extension as it was.
        try
        {
            var data = this.ExtensionGet(serialization);
            editAction(data);
            var serial = serialization.SerializeObject(data);
            this.Extension = ZipUtils.ZipString(serial);
        }
        catch
        {

        }
    }

    /// <summary>
    /// Always returns an object: a null Extension, a deserialization that yields null or any
    /// exception all give a new extension with an empty PreviousResults list. Changes to the
    /// returned object are not stored unless they go through ExtensionEdit.
    /// </summary>
    public Shared.TaxRegistryExtension ExtensionGet(Shared.ICmdSerialization serialization)
    {
        Shared.TaxRegistryExtension? data = null;
        try
        {
            if (this.Extension != null)
            {
                var unZipped = ZipUtils.UnzipBytes(this.Extension);
                data = serialization.DeserializeObject<Shared.TaxRegistryExtension>(unZipped);
            }

            if (data == null)
            {
                data = new Shared.TaxRegistryExtension() { PreviousResults = new(), InfoEpigrafes = null };
            }
            return data;
        }
        catch
        {
            return new Shared.TaxRegistryExtension() { PreviousResults = new(), InfoEpigrafes = null };
        }
    }

    public static IEnumerable<VeriFactu.ValidadorNO_VF.TaxRegistryAnomaly> ValidateIntegrityAll(Schemas.VeriFactu_1_0_1.RegistroFacturacionAltaType? registroAnterior, System.Xml.XmlDocument xmlDoc, Schemas.VeriFactu_1_0_1.RegistroFacturacionAltaType reg)
    {
        // Runs all four checks: own hash, own signature, chain identity and hash, and chain dates.
        return ValidateIntegrity(VeriFactu.ValidadorNO_VF.ValidationProceses.SelfHash | VeriFactu.ValidadorNO_VF.ValidationProceses.SelfSignature | VeriFactu.ValidadorNO_VF.ValidationProceses.ChainInfo | VeriFactu.ValidadorNO_VF.ValidationProceses.ChainDates, registroAnterior, xmlDoc, reg);
    }
    /// <summary>
    /// Each requested flag runs one check and adds anomalies to the list instead of throwing; the
    /// chain checks run only when registroAnterior is given.
    /// </summary>
    public static IEnumerable<VeriFactu.ValidadorNO_VF.TaxRegistryAnomaly> ValidateIntegrity(VeriFactu.ValidadorNO_VF.ValidationProceses validationToDo, Schemas.VeriFactu_1_0_1.RegistroFacturacionAltaType? registroAnterior, System.Xml.XmlDocument xmlDoc, Schemas.VeriFactu_1_0_1.RegistroFacturacionAltaType reg)
    {
        List<VeriFactu.ValidadorNO_VF.TaxRegistryAnomaly> toRet = new List<VeriFactu.ValidadorNO_VF.TaxRegistryAnomaly>();
        try
        {
            if ((validationToDo & VeriFactu.ValidadorNO_VF.ValidationProceses.SelfHash) == VeriFactu.ValidadorNO_VF.ValidationProceses.SelfHash)
            {
                // Recomputes the hash from the registration's content and compares it with the
                // Huella it carries.
                var hashActual = VeriFactu.VeriFactuHashAlta.CalculaDesdeRegistroAlta(reg);
                if (hashActual != reg.Huella) toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.HashMismatchAfterSend, reg));
            }
            if ((validationToDo & VeriFactu.ValidadorNO_VF.ValidationProceses.SelfSignature) == VeriFactu.ValidadorNO_VF.ValidationProceses.SelfSignature)
            {
                if (!Xades.XadesUtils.VerifyXml("none", xmlDoc)) toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.XMLSignatureVerificationFailedAfterSend, reg));
            }
        }
        catch
        {
            toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.ErrorCheckHash, reg));
        }
        // Without a previous registration, the chain checks below have nothing to compare with.
        if (registroAnterior == null) return toRet;//Es el primero, no mires los datos anteriores

        //Comprobar con el registro anterior
        try
        {
            if ((validationToDo & VeriFactu.ValidadorNO_VF.ValidationProceses.ChainInfo) == VeriFactu.ValidadorNO_VF.ValidationProceses.ChainInfo)
            {
                try
                {
                    Schemas.VeriFactu_1_0_1.EncadenamientoFacturaAnteriorType? encadenamiento = null;
                    try
                    {
                        // A null chain item is flagged here and, since encadenamiento stays null,
                        // flagged again by the identity check below.
                        if (reg.Encadenamiento.Item == null)
                        {
                            toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.PreviousInfoMismatchSortId, reg));//No puede ser nulo
                        }
                        // A previous-invoice link is taken for comparison; a first-in-chain marker
                        // leaves encadenamiento null, so when a previous registration was supplied
                        // the identity and hash checks below report a mismatch.
                        if (reg.Encadenamiento.Item is Schemas.VeriFactu_1_0_1.EncadenamientoFacturaAnteriorType)
                        {
                            encadenamiento = (Schemas.VeriFactu_1_0_1.EncadenamientoFacturaAnteriorType)reg.Encadenamiento.Item;
                        }
                        else if(reg.Encadenamiento.Item is Schemas.VeriFactu_1_0_1.PrimerRegistroCadenaType)
                        {
                            //Nada, es la primera
                        }
                        else
                        {
                            toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.PreviousInfoMismatchCast, reg));//Componente inválido
                        }
                    }
                    catch (Exception)
                    {
                        // Reached when Encadenamiento itself cannot be read, for example when it
                        // is null.
                        toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.PreviousInfoMismatchCast, reg));
                    }
                    // The link must name the same issuer and series-number as the previous
                    // registration; a mismatch marks both registrations.
                    if (encadenamiento==null || encadenamiento.IDEmisorFactura != registroAnterior.IDFactura.IDEmisorFactura || encadenamiento.NumSerieFactura != registroAnterior.IDFactura.NumSerieFactura)
                    {
                        toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.PreviousInfoMismatchSortId, reg));
                        toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.PreviousInfoMismatchSortId, registroAnterior));
                    }
                    try
                    {
                        // Compares the stored previous hash with the previous registration's own
                        // hash; a null link compares null against it, which adds both anomalies
                        // unless that hash is also null.
                        if (encadenamiento?.Huella != registroAnterior.Huella)
                        {
                            toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.NextInfoMismatchHash, registroAnterior));
                            toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.PreviousInfoMismatchHash, reg));
                        }
                    }
                    catch (Exception)
                    {
                        toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.ErrorCheckPreviousHash, reg));
                    }
                }
                catch (Exception)
                {
                    toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.ErrorCheckPreviousInfo, reg));
                }
            }
            if ((validationToDo & VeriFactu.ValidadorNO_VF.ValidationProceses.ChainDates) == VeriFactu.ValidadorNO_VF.ValidationProceses.ChainDates)
            {
                try
                {
                    // Both generation timestamps are parsed from their ISO 8601 text; a parse
                    // failure is reported as ErrorCheckPreviousDate.
                    DateTimeOffset dateAnterior = registroAnterior.FechaHoraHusoGenRegistro.ToVeriFactuDatetimeOffsetFromISO8601();
                    DateTimeOffset dateReg = reg.FechaHoraHusoGenRegistro.ToVeriFactuDatetimeOffsetFromISO8601();
                    // A one-minute tolerance applies: previous at 10:00:30 and current at 09:59:20
                    // give 10:00:20 as the limit, which is earlier than 10:00:30, so both
                    // registrations are marked; a current time of 09:59:40 would pass.
                    if (dateAnterior > dateReg.AddMinutes(1))
                    {
                        toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.PreviousInfoMismatchDate, reg));
                        toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.NextInfoMismatchDate, registroAnterior));
                    }
                    // A generation time later than the local clock at validation time is flagged
                    // on the current registration.
                    if (dateReg > DateTimeOffset.Now)
                    {
                        toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.PreviousDateAfterNow, reg));
                    }
                }
                catch (Exception)
                {
                    toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.ErrorCheckPreviousDate, reg));
                }
            }
        }
        catch (Exception)
        {
            toRet.Add(MakeAnomaly(Shared.TaxAnomalyType.ErrorCheckPRevious, reg));
        }
        return toRet;

        // Builds an anomaly from the registration's issuer, series-number and generation time; the
        // time is parsed again here.
        static VeriFactu.ValidadorNO_VF.TaxRegistryAnomaly MakeAnomaly(Shared.TaxAnomalyType anomaly, Schemas.VeriFactu_1_0_1.RegistroFacturacionAltaType reg)
        {
            return new VeriFactu.ValidadorNO_VF.TaxRegistryAnomaly()
            {
                TaxAnomaly = anomaly,
                SellerNIF = reg.IDFactura.IDEmisorFactura,
                SerieNumero = reg.IDFactura.NumSerieFactura,
                FechaHoraExpedicion = (reg.FechaHoraHusoGenRegistro.ToVeriFactuDatetimeOffsetFromISO8601()).DateTime
            };
        }

    }

    

    #region IDisposable Support
    /// <summary>
    /// Makes Dispose run its clearing only once; later calls do nothing.
    /// </summary>
    bool disposed = false;

    /// <summary>
    /// Clears references to the XML, hash, QR, identifiers and series strings so the record no
    /// longer holds them; numeric, flag and cloud-result fields keep their values.
    /// </summary>
    protected virtual void Dispose(bool disposing)
    {
        if (!disposed)
        {
            XmlZipRegistry = null;
            Hash = null;
            QR = null;
            DocumentIdentifier = null;
            DocumentIdentifierSub1 = null;
            DocumentIdentifierSub2 = null;
            XmlRegistry = null;
            InstallationID = null;
            InvoiceSeriesNumber = null;
            InvoiceSeries = null;
            PreviousDocSeriesNumber = null;
            PreviousDocSeries = null;
            disposed = true;
        }
    }

    // This code added to correctly implement the disposable pattern.
    public void Dispose()
    {
        // Do not change this code. Put cleanup code in Dispose(bool disposing) above.
        Dispose(true);
        // Tells the runtime not to run a finalizer for this object after it has been disposed.
        GC.SuppressFinalize(this);
    }
    #endregion

}
