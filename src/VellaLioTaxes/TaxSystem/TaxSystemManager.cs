using VellaLio.Infrastructure;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.VeriFactu;
using VellaLio.Taxes.VeriFactu.ValidadorNO_VF;
using VellaLio.Taxes.WebService;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Threading;
using System.Threading.Tasks;

namespace VellaLio.Taxes.TaxSystem
{
    public class TaxSystemManager : IDisposable
    {
        //
        // Propiedades y métodos internos
        //
        protected readonly SoftwareManufacturer SoftwareManufacturer = new() { Name = ch.bld(32253), NIF = ch.bld(32194) };

        // Uso el semáforo para asegurarme que sólo un proceso a la vez lea, modifique o grabe NeedsDBLoad / InDBOrphans
        private static readonly SemaphoreSlim semaforoSincronizacion = new SemaphoreSlim(1, 1);
        // Tiempo marcado de la última generación de registro pendiente a nube
        protected DateTime LastPendingTaxRegistryGeneration = DateTime.MinValue;
        // Tiempo marcado del inicio práctico de la última sincronización con la nube
        protected DateTime LastCloudSyncStartDatetime = DateTime.MinValue;
        // Tiempo marcado del siguiente envío a la nube.
        protected DateTime NextSyncDatetimeLimit = DateTime.MinValue;
        // Ultimo lote corectamente resuelto con la nube número de registros afectados
        protected int LastCorrectCloundSyncAffected = -1;
        // Tabla interna en memoria de ChainingInfo para poder gestionarlos directamente sin acceso a disco
        protected readonly Dictionary<string, ChainingInfo> ChainingInfoByNIF = new();
        // Objeto exclusivo para evitar concurrencia 
        readonly Lock ChainingInfoByNIF__Locker = new();
        // Tabla interna en memoria de ChainingTaxEvents para poder gestionarlos directamente sin acceso a disco
        protected readonly Dictionary<string, ChainingTaxEventInfo> ChainingTaxEventInfoByNIF = new();
        // Objeto exclusivo para evitar concurrencia 
        readonly Lock ChainingTaxEventInfo__Locker = new();
        // Registro actual de inicio de resumen de eventos de facturación por (sellerNIF, installationID)
        private readonly Dictionary<string, DateTimeOffset> ResumenEventosFacturacionByNIF = new();
        //
        // Propiedades y métodos públicos
        //
        public Result InitResult { get; protected set; } = null!;

        public static Message ErrorSinDependenciasBaseDatos
        {
            get => Message.NewInternalError(ch.bld(25271));
        }

        public static Message ErrorExcepcion(Exception ex)
        {
            return Message.NewExceptionError(ch.bld(25274), ex);
        }


        public static Message ErrorRegistroNoEncontrado
        {
            get => Message.NewInternalError(ch.bld(25229));
        }

        public static Message ErrorComunicaciones(string s)
        {
            return Message.NewUserError(ch.bld(25232), s);
        }


        public static Message ErrorNoCorregibleSinErr
        {
            get => Message.NewUserError(ch.bld(25243), ch.bld(32110));
        }

        public static Message ErrorNoCorregiblePend
        {
            get => Message.NewUserError(ch.bld(32095), ch.bld(32034));
        }

        public static Message ErrorNoCorregible(string s)
        {
            return Message.NewUserError(ch.bld(32022), ch.bld(32025) + s + ch.bld(32227));
        }


        protected readonly SoftwareInfo SoftwareInfo;
        protected readonly SoftwareInstallation SoftwareInstallation;
        protected readonly TaxSystemDTO_SET TaxSystemDTO_SET;
        protected readonly TimeProvider TimeProvider;
        protected ITaxSystemManagerDependencies? TSM_Dependencies;
        protected ICmdSerialization Serialization;
        public bool FCR;

        private bool disposedValue;


        public TaxSystemManager(
            TimeProvider timeProvider,
            SoftwareInfo softwareInfo,
            string ownerID,
            string InstallationID,
            ITaxSystemManagerDependencies? taxSystemManagerDependencies)
        {
            ResultBuilder resultado = new();

            TimeProvider = timeProvider;
            SoftwareInfo = softwareInfo;

            TSM_Dependencies = taxSystemManagerDependencies;
            Serialization = (TSM_Dependencies is null) ? new InternalSerializer() : TSM_Dependencies.Serialization;

            SoftwareInstallation = new SoftwareInstallation(ownerID, InstallationID);

            TaxSystemDTO_SET = new TaxSystemDTO_SET(SoftwareManufacturer, SoftwareInfo, SoftwareInstallation, timeProvider, Serialization, FCR);

            InitResult = resultado;
        }

        public static string CalculateNewDatabaseID()
        {
            return $"{DateTime.Now.ToString(ch.bld(32212))}{ch.bld(32217)}{Guid.NewGuid().ToString(ch.bld(32219))}";
        }


        // Para añadir los sellers uno por uno, es el procedimiento habitual
        public Result AddSeller(SellerInfo sellerInfo)
        {
            sellerInfo.StarUsing(TimeProvider.GetLocalNow().DateTime);

            // Hay que ver si al menos uno de los SellerInfo está indicado para envío inmediato
            Result resultado = TaxSystemDTO_SET.AddSeller(sellerInfo);

            if (resultado.HasErrors) return resultado;

            switch (sellerInfo.TaxSendingMode)
            {
                case TaxSendingMode.Spontaneous:
                    EnviosInmediatosConfigurados = true;
                    break;

                case TaxSendingMode.UnderRequirement:
                    EnviosPorRequerimientoConfigurados = true;
                    break;
            }

            // Añadir un resumen de registros de facturación para el principio de control
            if (!ResumenEventosFacturacionByNIF.ContainsKey(sellerInfo.SellerNIF))
                ResumenEventosFacturacionByNIF.Add(sellerInfo.SellerNIF, new DateTimeOffset(new DateTime(2000, 1, 1))); // Poner una fecha por defecto

            return Result.OK_static;
        }

        // Para terminar el proceso de configuración y activar el servicio de fondo si corresponde
        public void ConfigurationFinished(bool DatabaseChange)
        {
            // Si hay envíos inmediatos el servicio en background tiene que estar activo
            if (EnviosInmediatosConfigurados)
                BackgroundWorkerSetActive(true);

            // Si hay envíos por requerimiento configurados registrar los eventos de control
            if (EnviosPorRequerimientoConfigurados)
                InicializaEventosControl(DatabaseChange);
        }

        public void SetCertifExpirationWarningDays(int days)
            => TaxSystemDTO_SET.CertifExpirationWarningDays = days;

        public string GetWarnings()
        {
            List<string> result = new();

            // Aviso caducidad certificados
            int certificatesCloseToExpiration = TaxSystemDTO_SET.CertificatesCloseToExpiration;
            if (certificatesCloseToExpiration > 0)
            {
                DateTime nearestExpirationDate = TaxSystemDTO_SET.CertificateNearestExpirationDate;
                result.Add(ch.bld(32165) + TaxSystemDTO_SET.CertificatesCloseToExpiration + ch.bld(32162) + nearestExpirationDate.ToShortDateString());
            }

            // Aviso futuros certificados
            if (TaxSystemDTO_SET.FutureCertificatesExpired > 0)
                result.Add(ch.bld(31846) + TaxSystemDTO_SET.FutureCertificateNearestDate.ToShortDateString() + ch.bld(31818) + TaxSystemDTO_SET.FutureCertificatesExpired + ch.bld(31826));

            return string.Join(Environment.NewLine, result);
        }

        // Devuelve si el control de factura (VeriFactu) está habilitado para un NIF
        public Result<bool> TaxControlEnabled(string sellerNIF, DateOnly documentCreationDate)
        {
            if (!TaxSystemDTO_SET.TryGetTaxSystemDTOByNIF(sellerNIF, out TaxSystemDTO taxSystemDTO))
                return Resources.Error_SellerNoRegistrado(sellerNIF).ToResult<bool>();
            return new ResultBuilder<bool>(taxSystemDTO.SellerInfo.TaxControlEnabledOnDate(documentCreationDate));
        }

        // Devuelve si el control de factura (VeriFactu) está habilitado
        public Result<bool> TaxControlEnabled(SellerInfo sellerInfo, DateOnly documentCreationDate)
        {
            if (!TaxSystemDTO_SET.TryGetTaxSystemDTOBySellerInfo(sellerInfo, out TaxSystemDTO taxSystemDTO))
                return Resources.Error_SellerNoRegistrado(sellerInfo.SellerNIF).ToResult<bool>();
            return new ResultBuilder<bool>(taxSystemDTO.SellerInfo.TaxControlEnabledOnDate(documentCreationDate));
        }

        //
        // Construir objetos de facturación y tratando agrupamientos de trabajo
        //
        public Result<FiscalDocument> FiscalDocumentFactory(
            string sellerNIF,
            FiscalDocumentTypeID fiscalDocumentTypeID,
            string invoiceSeries,
            int invoiceNumber,
            DateTimeOffset creationDateTimeOffset,
            DateTimeOffset operationDateTimeOffset = default)
        {
            DateOnly date = DateOnly.FromDateTime(creationDateTimeOffset.Date);
            // Localizar el TaxSistemManager que corresponde a este SellerNIF
            if (!TaxSystemDTO_SET.TryGetTaxSystemDTOByNIF(sellerNIF, out TaxSystemDTO taxSystemDTO))
                return Resources.Error_SellerNoRegistrado(sellerNIF).ToResult<FiscalDocument>();
            if (taxSystemDTO.SellerInfo.NeedsTransitionReset(creationDateTimeOffset.Date))
                return Resources.Error_SellerNeedsReset(sellerNIF).ToResult<FiscalDocument>();

            FiscalControlVersion usarFiscalControlVersion = taxSystemDTO.SellerInfo.TaxControlEnabledOnDate(date) ? taxSystemDTO.TaxEngine.FiscalControlVersion : FiscalControlVersion_Set.NOCONTROL_1_0;

            return new ResultBuilder<FiscalDocument>(new FiscalDocument(
                usarFiscalControlVersion,
                true,
                taxSystemDTO.SellerInfo.TaxRegionID.GetMainTaxID(),
                false,
                taxSystemDTO.SoftwareInfo.TaxRoundingModeID)
            {
                InvoicingInformation = new InvoicingInfo()
                {
                    SellerNIF = sellerNIF,
                    BuyerInfo = null,
                    FiscalDocumentTypeID = fiscalDocumentTypeID,
                    InvoiceSeries = invoiceSeries,
                    InvoiceNumber = invoiceNumber,
                    CreationDateTime = creationDateTimeOffset,
                    OperationDateTime = operationDateTimeOffset,
                    OperationDescription = ch.bld(31957),
                    ChainingInfo = null,
                    RectifiedInvoices = new(),
                    SubstitutedInvoices = new()
                }
            });
        }

        //
        // Generar un registro de alta a partir de un documento fiscal
        // devuelve Error si no es posible y en caso de éxito el nuevo registro alta
        //
        public Result<TaxRegistry> RegistroAlta(FiscalDocument fiscalDocument)
        {
            // Registrar los resúmenes de eventos pendientes si corresponde
            TomarResumenVentaHastaFechaMenos4Negativa();

            // Si no tiene información de factura es que no es posible hacer el registro
            if (fiscalDocument == null)
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            if (fiscalDocument.InvoicingInformation == null)
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();

            InvoicingInfo invoicingInformation = fiscalDocument.InvoicingInformation;

            // Localizar el TaxSistemManager que corresponde a este SellerNIF
            if (!TaxSystemDTO_SET.TryGetTaxSystemDTOByNIF(invoicingInformation.SellerNIF, out TaxSystemDTO taxSystemDTO))
                return Resources.Error_SellerNoRegistrado(invoicingInformation.SellerNIF).ToResult<TaxRegistry>();

            if (taxSystemDTO.SellerInfo.NeedsTransitionReset(invoicingInformation.CreationDateTime.DateTime))
                return Resources.Error_SellerNeedsReset(invoicingInformation.SellerNIF).ToResult<TaxRegistry>();

            // Si la gestión de TaxControl está desactivada simplemente está haciendo un
            // trabajo de cálculo sin registro alguno, pero se dejará accesible.
            if (!taxSystemDTO.SellerInfo.TaxControlEnabledOnDate(invoicingInformation.CreationDate))
                return DetectaCalculaRetornaTaxRegistryNeutro(fiscalDocument, taxSystemDTO);

            // Cargar último registro chaining y añadírselo a la factura
            Result<IChainingInfoContext> c_info = ChainingInfo_DB_Load(invoicingInformation.SellerNIF);
            if (c_info.HasErrors) return c_info.ToNoValueResult<TaxRegistry>();
            fiscalDocument.InvoicingInformation.ChainingInfo = c_info.Value.ChainingInfo;

            // Generar registro de alta
            Result<TaxRegistry> result = taxSystemDTO.TaxEngine.RegistroAlta(fiscalDocument, taxSystemDTO);

            if (result.IsOK)
            {
                // Actualizar el registro de chaining la siguiente vez
                TaxRegistry tReg = result.Value;

                Result r = ChainingInfo_DB_Update(tReg, c_info.Value);
                if (r.HasErrors) return r.ToNoValueResult<TaxRegistry>();

                if (TSM_Dependencies != null)
                {
                    Result writeResult = TSM_Dependencies.TaxRegistry_DB_Add(tReg);
                    if (writeResult.HasErrors) return writeResult.ToNoValueResult<TaxRegistry>();
                }

                // Si el EnvioAutomático es inmediato o diferido, poner el marcador de tiempo para envío
                if (tReg.TaxSendingMode == TaxSendingMode.Spontaneous)
                    LastPendingTaxRegistryGeneration = DateTime.Now;
            }
            return result;
        }

        public Result<TaxSystemDTO> GetTaxSistemDTO(string SellerNIF)
        {
            // Localizar el TaxSistemManager que corresponde a este SellerNIF
            if (!TaxSystemDTO_SET.TryGetTaxSystemDTOByNIF(SellerNIF, out TaxSystemDTO taxSistemService))
                return Resources.Error_SellerNoRegistrado(SellerNIF).ToResult<TaxSystemDTO>();
            return new ResultBuilder<TaxSystemDTO>(taxSistemService);
        }

        // Asigna el código de requerimiento a los registros que aún no tienen uno y los deja pendientes de envío
        public void AsignarCodigoRequerimiento(string codigoRequerimiento, List<TaxRegistry> listaTaxRegistry)
        {
            foreach (TaxRegistry tReg in listaTaxRegistry)
            {
                if (string.IsNullOrEmpty(tReg.RequirementCode))
                {
                    tReg.Pending = true;
                    tReg.RequirementCode = codigoRequerimiento;
                    tReg.CloudStatus = default;
                }
            }
        }

        private static Result<TaxRegistry> DetectaCalculaRetornaTaxRegistryNeutro(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
        {
            Result r = fiscalDocument.Calculate(taxSystemDTO);
            return new ResultBuilder<TaxRegistry>(TaxRegistry.RegistroNeutro(fiscalDocument)).Add(r);
        }

        // Envío de registros de alta a la nube
        // Procesa todos los pendientes y realiza los envíos necesarios
        [System.Diagnostics.CodeAnalysis.SuppressMessage("Usage", "CA2000:Elimine las llamadas a objetos de forma adecuada", Justification = "<pendiente>")]
        public async Task<Result<TaxWebResponse>> CloudSync(string? sellerNIF, TaxSendingMode taxSendingMode, bool AllOwnerIDs = false)
        {
            if (TSM_Dependencies == null)
                return ErrorSinDependenciasBaseDatos.ToResult<TaxWebResponse>();

            await semaforoSincronizacion.WaitAsync();
            try
            {
                string? installationID = SoftwareInstallation.OwnerID;
                if (AllOwnerIDs)
                    installationID = null;

                // Cargar registros pendientes del SellerNIF
                Result<ITaxRegistryListContext> tRegLoad = TSM_Dependencies.TaxRegistry_DB_Load(true, sellerNIF, true, taxSendingMode, installationID, null, null, null, 0, null, null);
                if (tRegLoad.HasErrors) return tRegLoad.ToNoValueResult<TaxWebResponse>();
                ITaxRegistryListContext c = tRegLoad.Value;

                try
                {
                    // Enviar pendientes
                    List<TaxRegistry> taxRegistryList = c.TaxRegistryList;
                    var retornar = await CloudSend(taxRegistryList, taxSendingMode, null, true);
                    c.SaveChanges();
                    return retornar;
                }
                catch (Exception ex)
                {
                    return ErrorExcepcion(ex).ToResult<TaxWebResponse>();
                }
                finally
                {
                    c.Dispose();  // Cerrar la conexión a la Base de Datos
                }
            }
            finally
            {
                semaforoSincronizacion.Release();
            }
        }

        //
        // Generar un correción a partir de un documento fiscal
        // Con los registros de la base de datos relacionados con la factura rectificativa rid
        //
        public virtual Result RegistroCorregible(TaxRegistry taxRegistry)
        {
            if (string.IsNullOrEmpty(taxRegistry.CloudErrorCode)) return ErrorNoCorregibleSinErr.ToResult();
            if (taxRegistry.Pending) return ErrorNoCorregiblePend.ToResult();

            // Buscar en los códigos de error de la AntiCorrección primera en los errores actuales
            FiscalControlVersion fcr = taxRegistry.FiscalControlVersionID.FiscalControlVersion();
            foreach (string s in fcr.UncorrectableErrorsAndWarnings)
            {
                if (taxRegistry.CloudErrorCode == s)
                    return ErrorNoCorregible(s).ToResult();
            }

            return Result.OK_static;
        }

        public Result<TaxRegistry> RegistroCorreccion(FiscalDocument fiscalDocument, int idTaxRegistry)
        {
            return RegistroCorreccionInterno(fiscalDocument, idTaxRegistry, null);
        }

        public Result<TaxRegistry> RegistroCorreccion(FiscalDocument fiscalDocument, ITaxRegistryListContext contexto)
        {
            return RegistroCorreccionInterno(fiscalDocument, 0, contexto);
        }

        protected Result<TaxRegistry> RegistroCorreccionInterno(FiscalDocument fiscalDocument, int idTaxRegistry, ITaxRegistryListContext? contexto)
        {
            // Si no tiene información de factura es que no es posible hacer el registro
            if (fiscalDocument == null)
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            if (fiscalDocument.InvoicingInformation == null)
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();

            InvoicingInfo invoicingInfo = fiscalDocument.InvoicingInformation;

            // Localizar el TaxSistemManager que corresponde a este SellerNIF
            if (!TaxSystemDTO_SET.TryGetTaxSystemDTOByNIF(invoicingInfo.SellerNIF, out TaxSystemDTO taxSystemDTO))
                return Resources.Error_SellerNoRegistrado(invoicingInfo.SellerNIF).ToResult<TaxRegistry>();

            SellerInfo sellerInfo = taxSystemDTO.SellerInfo;
            DateTimeOffset dateTimeNow = TimeProvider.GetLocalNow();
            if (sellerInfo.NeedsTransitionReset(dateTimeNow.Date))
                return Resources.Error_SellerNeedsReset(invoicingInfo.SellerNIF).ToResult<TaxRegistry>();

            // Si la gestión de TaxControl está desactivada simplemente está haciendo un
            // trabajo de cálculo sin registro alguno, pero se dejará accesible.
            if (!taxSystemDTO.SellerInfo.TaxControlEnabledOnDate(invoicingInfo.CreationDate))
                return DetectaCalculaRetornaTaxRegistryNeutro(fiscalDocument, taxSystemDTO);

            // Si no me han dado un contexto abierto tendré que usar uno nuevo
            ITaxRegistryListContext ar;
            if (contexto == null)
            {
                // Mirar si hay una base de datos enganchada, si no no es posible consultar el registro Alta
                if (TSM_Dependencies == null) return ErrorSinDependenciasBaseDatos.ToResult<TaxRegistry>();

                // Cargar último registro correspondiente al id proporcionado
                Result<ITaxRegistryListContext> contextoNew = TSM_Dependencies!.TaxRegistry_DB_Load(true, null, null, null, null, null, null, null, idTaxRegistry, null, null);
                if (contextoNew.HasErrors) return contextoNew.ToNoValueResult<TaxRegistry>();
                contexto = contextoNew.Value;
            }

            // Usar el contexto para salir limpio
            ar = contexto;
            try
            {
                // Buscar el registro que corresponde ahora a la base de datos en curso
                // el id es irrelevante ahora ya tenemos el registro que necesitamos
                TaxRegistry? tRegAlta = ar.TaxRegistryList.FirstOrDefault();
                if (tRegAlta == null)
                    return ErrorRegistroNoEncontrado.ToResult<TaxRegistry>();

                // Comprobar si se trata de un pseudoduplicado para ofrecerle la solución como pide el Manual de Usuario
                FiscalControlVersion usarVersion = tRegAlta.FiscalControlVersionID.FiscalControlVersion();
                if (tRegAlta.CloudErrorCode == usarVersion.DuplicateRegisterErrorCode)
                {
                    // Reemplazar el registro anterior por el que se ha enviado para este nuevo control
                    Result rNulificar = taxSystemDTO.TaxEngine.CorrigePseudoDuplicado(tRegAlta, taxSystemDTO);
                    if (rNulificar.IsOK)
                    {
                        TaxRegistry retorna = tRegAlta.Clone();
                        ar.SaveChanges();
                        return new ResultBuilder<TaxRegistry>(retorna);
                    }
                }

                Result result = RegistroCorregible(tRegAlta);
                if (result.HasErrors) return result.ToNoValueResult<TaxRegistry>();

                tRegAlta.AddExtensionId(Serialization);

                // Ampliar la información de DocumentoRectificado localizando en la base de datos el registro de alta rectificado
                ChainingInfo? chainingInfo = null;
                if (!string.IsNullOrEmpty(tRegAlta.PreviousDocSeriesNumber))
                {
                    chainingInfo = new ChainingInfo()
                    {
                        PreviousDocSeriesNumber = tRegAlta.PreviousDocSeriesNumber,
                        PreviousDocSeries = tRegAlta.PreviousDocSeries,
                        PreviousDocNumber = tRegAlta.PreviousDocNumber,
                        PreviousDocIssueDate = tRegAlta.PreviousDocIssueDate == null ? DateOnly.MinValue : (DateOnly)tRegAlta.PreviousDocIssueDate,
                        PreviousDocHash = tRegAlta.PreviousDocHash
                    };
                }
                fiscalDocument.InvoicingInformation.ChainingInfo = chainingInfo;

                result = taxSystemDTO.TaxEngine.AplicaCorreccion(tRegAlta, fiscalDocument, taxSystemDTO);

                if (result.HasErrors)
                {
                    ar.Dispose();
                    return result.ToNoValueResult<TaxRegistry>();
                }

                TaxRegistry newTaxRegistryAlta = tRegAlta.Clone();

                ar.SaveChanges();

                // Si el EnvioAutomático es inmediato o diferido, poner el marcador de tiempo para envío
                if (tRegAlta.TaxSendingMode == TaxSendingMode.Spontaneous)
                    LastPendingTaxRegistryGeneration = DateTime.Now;

                return new ResultBuilder<TaxRegistry>(newTaxRegistryAlta);
            }
            finally
            {
                ar?.Dispose();  // Cerrar la conexión a la Base de Datos
            }
        }

        // Envíar un conjunto de tRegAlta a la nube programáticamente
        // Agrupando tRegAlta por SellerNIF
        public async Task<Result<TaxWebResponse>> CloudSend(List<TaxRegistry> taxRegistryList, TaxSendingMode taxSendingMode, string? requirementCode, bool requirementEnd = true)
        {
            if (taxRegistryList == null || taxRegistryList.Count == 0)
                return TaxWebResponse.ResultSinEnvios;

            List<TaxRegistry> tRegAlta = taxRegistryList.Where(c => c.CanBeProcessedBy(taxSendingMode, requirementCode)).ToList();

            if (tRegAlta == null || tRegAlta.Count == 0)
                return TaxWebResponse.ResultSinEnvios;

            // Separar por SellerInfo en Dictionary<SellerNIF,TaxWebRequest>
            Dictionary<string, TaxWebRequest> myRequestDictionary = new();
            foreach (TaxRegistry tReg in tRegAlta)
            {
                string idFactura = tReg.GroupIdentifier();
                myRequestDictionary.TryGetValue(idFactura, out var myRequest);
                if (myRequest == null)
                {
                    // Localizar el TaxSistemManager que corresponde a este SellerNIF
                    if (!TaxSystemDTO_SET.TryGetTaxSystemDTOByTaxRegistry(tReg, out TaxSystemDTO taxSistemService))
                        return Resources.Error_SellerNoRegistrado(tReg.SellerNIF).ToResult<TaxWebResponse>();
                    myRequest = new TaxWebRequest(tReg, taxSistemService, requirementCode, requirementEnd);
                    myRequestDictionary.Add(idFactura, myRequest);
                }
                // Para envío la lista de registros se toma de la lista temporal myRequest.TaxRegistryLines
                myRequest.TaxRegistryLines.Add(tReg);
            }

            var solucion = new TaxWebResponse()
            {
                EstadoGlobalEnvio = EstadoEnvio.SinEnvios,
                SegundosSiguienteEnvio = 0,
                FueraDeMargen = false,
                RegistrosModificados = 0,
                ErroresComunicacion = false,
                ErroresComunicacionMsg = ""
            };

            var resultado = new ResultBuilder<TaxWebResponse>(solucion);

            foreach (TaxWebRequest myRequestSeller in myRequestDictionary.Values)
            {
                var mensajesParcial = await myRequestSeller.TaxSystemDTO.TaxEngine.Enviar(myRequestSeller);
                if (mensajesParcial.IsOK)
                {
                    solucion.IxverenrRespuestaParcial(mensajesParcial.Value);
                }
                else
                {
                    resultado.Add(mensajesParcial);
                    solucion.IxverenEstadoParcial(EstadoEnvio.Incorrecto);
                }
            }

            // Limpiar listas de registros
            foreach (TaxWebRequest myRequestSeller in myRequestDictionary.Values)
                myRequestSeller.TaxRegistryLines.Clear();
            myRequestDictionary.Clear();

            // Retornar el mensaje resultante final
            return resultado;
        }

        //
        // Enviar un requerimiento de por SellerNIF agrupando tRegAlta por SellerNIF
        //
        public async Task<Result<TaxWebResponse>> CloudSendRequirement(string sellerNIF, DateTime startDate, DateTime endDate, string requirementCode)
        {
            if (TSM_Dependencies == null)
                return ErrorSinDependenciasBaseDatos.ToResult<TaxWebResponse>();

            await semaforoSincronizacion.WaitAsync();
            try
            {
                // Cargar registros pendientes del SellerNIF
                Result<ITaxRegistryListContext> tRegLoad = TSM_Dependencies.TaxRegistry_DB_Load(true, sellerNIF, false, TaxSendingMode.UnderRequirement, "", null, startDate, endDate, 0, null, null);
                if (tRegLoad.HasErrors) return tRegLoad.ToNoValueResult<TaxWebResponse>();
                ITaxRegistryListContext c = tRegLoad.Value;

                // Enviar pendientes
                try
                {
                    List<TaxRegistry> taxRegistryList = c.TaxRegistryList;

                    AsignarCodigoRequerimiento(requirementCode, taxRegistryList);

                    var retornar = await CloudSendRequirement(taxRegistryList, requirementCode);
                    c.SaveChanges();
                    return retornar;
                }
                catch (Exception ex)
                {
                    return ErrorExcepcion(ex).ToResult<TaxWebResponse>();
                }
                finally
                {
                    c.Dispose();  // Cerrar la conexión a la Base de Datos
                }
            }
            finally
            {
                semaforoSincronizacion.Release();
            }
        }

        // Enviar un conjunto de registros bajo requerimiento en lotes del tamaño máximo permitido
        public async Task<Result<TaxWebResponse>> CloudSendRequirement(List<TaxRegistry> taxRegistryList, string requirementCode)
        {
            if (taxRegistryList == null || taxRegistryList.Count == 0)
                return TaxWebResponse.ResultSinEnvios;

            // Localizar el TaxSistemManager que corresponde al primer registro
            TaxRegistry primerRegistro = taxRegistryList[0];
            if (!TaxSystemDTO_SET.TryGetTaxSystemDTOByTaxRegistry(primerRegistro, out TaxSystemDTO taxSystemDTO))
                return Resources.Error_SellerNoRegistrado(primerRegistro.SellerNIF).ToResult<TaxWebResponse>();

            int maxRegistrosLote = taxSystemDTO.TaxEngine.FiscalControlVersion.VeriFactuVersionConfig?.MaxSendingItems ?? 0;
            if (maxRegistrosLote == 0)
                return TaxWebResponse.ResultSinEnvios;

            var solucion = new TaxWebResponse()
            {
                EstadoGlobalEnvio = EstadoEnvio.SinEnvios,
                SegundosSiguienteEnvio = 0,
                FueraDeMargen = false,
                RegistrosModificados = 0,
                ErroresComunicacion = false,
                ErroresComunicacionMsg = ""
            };

            var resultado = new ResultBuilder<TaxWebResponse>(solucion);

            List<TaxRegistry[]> lotes = taxRegistryList.Chunk(maxRegistrosLote).ToList();
            int numLotes = lotes.Count;
            bool ultimoLote = false;

            for (int i = 0; i < numLotes; i++)
            {
                // El último lote marca el fin del requerimiento
                if (i == numLotes - 1)
                    ultimoLote = true;

                var mensajesParcial = await CloudSend(lotes[i].ToList(), TaxSendingMode.UnderRequirement, requirementCode, ultimoLote);
                resultado.Add(mensajesParcial);

                if (mensajesParcial.IsOK)
                {
                    resultado.Value.IxverenrRespuestaParcial(mensajesParcial.Value);
                }
            }

            return resultado;
        }

        public async Task<Result<TaxWebResponse>> CloudSendPendingRequirements()
        {
            if (TSM_Dependencies == null)
                return ErrorSinDependenciasBaseDatos.ToResult<TaxWebResponse>();

            await semaforoSincronizacion.WaitAsync();
            try
            {
                // Cargar registros pendientes del SellerNIF
                Result<ITaxRegistryListContext> tRegLoad = TSM_Dependencies.TaxRegistry_DB_Load(
                    true, // loadTaxRegistryList cargar la lista de trabajos
                    "", // sellerNIF sólo éste si no ""
                    true, // withRequirementCode solo los que tengan un Codigo de Requerimiento o todos
                    TaxSendingMode.UnderRequirement, // sendingMode cualquier modo o solo uno Automatico o Manual
                    "", // installationID Solo del instalationID o todos
                    null, // status sólo un status o todos
                    null, // startTimestamp rango inicial
                    null, // endTimestamp rango final
                    0, // idTaxRegistry un id concreto o ninguno
                    null, // requirementCode un requerimiento concreto o ninguno
                    null // databaseFileName abre el fichero pasado sino usa lo configurado
                    );
                if (tRegLoad.HasErrors) return tRegLoad.ToNoValueResult<TaxWebResponse>();
                ITaxRegistryListContext c = tRegLoad.Value;

                // Enviar pendientes
                try
                {
                    List<TaxRegistry> taxRegistryList = c.TaxRegistryList;

                    List<string> requirementCodeList = taxRegistryList.Select(c => c.RequirementCode ?? "").Distinct().ToList();

                    var solucion = new TaxWebResponse()
                    {
                        EstadoGlobalEnvio = EstadoEnvio.SinEnvios,
                        SegundosSiguienteEnvio = 0,
                        FueraDeMargen = false,
                        RegistrosModificados = 0,
                        ErroresComunicacion = false,
                        ErroresComunicacionMsg = ""
                    };

                    var resultado = new ResultBuilder<TaxWebResponse>(solucion);

                    foreach (string rCode in requirementCodeList)
                    {
                        var tRegAlta = taxRegistryList.Where(c => c.RequirementCode == rCode).ToList();

                        // Enviar ya a CloudSend por SellerNIF con el código de requerimiento
                        var mensajesParcial = await CloudSendRequirement(tRegAlta, rCode);
                        resultado.Add(mensajesParcial);

                        if (mensajesParcial.IsOK)
                        {
                            resultado.Value.IxverenrRespuestaParcial(mensajesParcial.Value);
                        }
                    }

                    c.SaveChanges();

                    return resultado;
                }
                catch (Exception ex)
                {
                    return ErrorExcepcion(ex).ToResult<TaxWebResponse>();
                }
                finally
                {
                    c.Dispose();  // Cerrar la conexión a la Base de Datos
                }
            }
            finally
            {
                semaforoSincronizacion.Release();
            }
        }

        //
        // Contar los registros pendientes con código de requerimiento
        //
        public int RequirementCountPending()
        {
            if (TSM_Dependencies == null)
                return 0;

            try
            {
                // Cargar registros pendientes del SellerNIF
                Result<ITaxRegistryListContext> tRegLoad = TSM_Dependencies.TaxRegistry_DB_Load(
                    false, // loadTaxRegistryList cargar la lista de trabajos
                    "", // sellerNIF sólo éste si no ""
                    true, // withRequirementCode solo los que tengan un Codigo de Requerimiento o todos
                    TaxSendingMode.UnderRequirement, // sendingMode cualquier modo Manual
                    "", // installationID Solo del instalationID o todos
                    null, // status sólo un status o todos
                    null, // startTimestamp rango inicial
                    null, // endTimestamp rango final
                    0, // idTaxRegistry un id concreto o ninguno
                    null, // requirementCode un requerimiento concreto o ninguno
                    null // databaseFileName abre el fichero pasado sino usa lo configurado
                    );
                if (tRegLoad.HasErrors)
                    return 0;
                ITaxRegistryListContext c = tRegLoad.Value;

                try
                {
                    return c.TaxRegistryList.Count;
                }
                catch
                {
                    return 0;
                }
                finally
                {
                    c.Dispose();  // Cerrar la conexión a la Base de Datos
                }
            }
            catch
            {
                return 0;
            }
        }

        public async Task<Result<int>> RequirementChangeCode(string initCode, string newCode)
        {
            if (TSM_Dependencies == null)
                return ErrorSinDependenciasBaseDatos.ToResult<int>();

            await semaforoSincronizacion.WaitAsync();
            try
            {
                // Cargar registros pendientes del SellerNIF
                Result<ITaxRegistryListContext> tRegLoad = TSM_Dependencies.TaxRegistry_DB_Load(
                   true, // loadTaxRegistryList cargar la lista de trabajos
                   "", // sellerNIF sólo éste si no ""
                    false, // withRequirementCode solo los que tengan un Codigo de Requerimiento o todos
                   TaxSendingMode.UnderRequirement, // sendingMode cualquier modo o solo uno Automatico o Manual
                   "", // installationID Solo del instalationID o todos
                   null, // status sólo un status o todos
                   null, // startTimestamp rango inicial
                   null, // endTimestamp rango final
                   0, // idTaxRegistry un id concreto o ninguno
                   initCode, // requirementCode un requerimiento concreto o ninguno
                   null // databaseFileName abre el fichero pasado sino usa lo configurado
                   );
                if (tRegLoad.HasErrors) return tRegLoad.ToNoValueResult<int>();
                ITaxRegistryListContext c = tRegLoad.Value;

                try
                {
                    List<TaxRegistry> taxRegistryList = c.TaxRegistryList;

                    taxRegistryList.ForEach(t => t.RequirementCode = newCode);
                    if (string.IsNullOrEmpty(newCode))
                        taxRegistryList.ForEach(t => t.Pending = false);                    

                    c.SaveChanges();

                    return new ResultBuilder<int>(taxRegistryList.Count);
                }
                catch (Exception ex)
                {
                    return ErrorExcepcion(ex).ToResult<int>();
                }
                finally
                {
                    c.Dispose();  // Cerrar la conexión a la Base de Datos
                }
            }
            finally
            {
                semaforoSincronizacion.Release();
            }
        }

        protected bool EnviosInmediatosConfigurados = false;
        protected bool EnviosPorRequerimientoConfigurados = false;
        protected Task? BackgroundWorkerTask;
        protected CancellationTokenSource? BackgroundWorkerCancelator;

        /// <summary>
        /// Cada vuelta del bucle representa un intento de envío a la AEAT
        /// </summary>
        private async Task BackgroundWorkerRun()
        {
            while (BackgroundWorkerCancelator != null && !BackgroundWorkerCancelator.Token.IsCancellationRequested)
            {
                // Si hay más envío de los permitidos esperar el tiempo asignado para el siguiente envío 
                // Si el siguiente envío es 5 segundo y hay algo pendiente por detrás del tiempo se reintenta al cabo de este tiempo
                if (DateTime.Now < NextSyncDatetimeLimit && BackgroundWorkerCancelator != null && !BackgroundWorkerCancelator.Token.IsCancellationRequested)
                {
                    Thread.Sleep(500);
                    continue;
                }

                //
                // Para ahorran hacer pedidos a la base de datos o a la nube sin necesidad
                // comprabo si han habido envíos correcto después de los últimos cambio pendientes
                // transcurridos 3 segundo de los últimos pendiente los dejo para el envio de recuperación
                //
                bool reintentar = false;

                if (LastCorrectCloundSyncAffected < 0)
                {
                    reintentar = true;
                }
                else if (LastCorrectCloundSyncAffected >= 0 &&
                         LastPendingTaxRegistryGeneration > DateTime.MinValue &&
                         LastPendingTaxRegistryGeneration.AddSeconds(3) > LastCloudSyncStartDatetime)
                {
                    reintentar = true;
                }

                if (reintentar)
                {
                    DateTime inicioSincronizacion = DateTime.Now;
                    var result = await CloudSync(null, TaxSendingMode.Spontaneous);

                    // El envío fué exitoso y había algún registro
                    if (result.IsOK && !result.Value.ErroresComunicacion)
                    {
                        LastCorrectCloundSyncAffected = result.Value.RegistrosModificados;
                        // Si hay algo afectado es que han habido acciones de envío, así que reintento rápido la siguiente vez
                        if (LastCorrectCloundSyncAffected > 0)
                        {
                            LastCloudSyncStartDatetime = inicioSincronizacion;
                            NextSyncDatetimeLimit = DateTime.Now.AddSeconds(result.Value.SegundosSiguienteEnvio);
                        }
                        else // Si no ha habido acciones reintento en un tiempo razonable suficiente para la nube
                        {
                            NextSyncDatetimeLimit = DateTime.Now.AddSeconds(5);
                        }
                    }
                    else
                    {
                        LastCorrectCloundSyncAffected = -1; // Cualquier falta de comunicación el siguiente envío se hace normal
                        NextSyncDatetimeLimit = DateTime.Now.AddSeconds(30);
                    }
                }
                else
                {
                    NextSyncDatetimeLimit = DateTime.Now.AddMilliseconds(400);
                }
            }
        }
        //
        // Cambia el estado del servicio de facturación
        //
        public void BackgroundWorkerSetActive(bool active)
        {
            if (active)
            {
                BackgroundWorkerIternalStop();
                if (EnviosInmediatosConfigurados)
                    BackgroundWorkerIternalStart();
            }
            else
            {
                BackgroundWorkerIternalStop();
                CloudSync(null, TaxSendingMode.Spontaneous).Wait();
            }
        }

        private void BackgroundWorkerIternalStart()
        {
            try
            {
                if (EnviosInmediatosConfigurados)
                {
                    BackgroundWorkerCancelator = new CancellationTokenSource();
                    BackgroundWorkerTask = Task.Factory.StartNew(async () => await BackgroundWorkerRun(), TaskCreationOptions.LongRunning);
                }
            }
            catch
            {
                //ignore
            }
        }

        private void BackgroundWorkerIternalStop()
        {
            if (BackgroundWorkerTask != null)
            {
                try
                {
                    if (BackgroundWorkerCancelator != null && !BackgroundWorkerTask.IsCompleted)
                    {
                        BackgroundWorkerCancelator.Cancel();
                        BackgroundWorkerTask.Wait(10000);
                    }
                }
                catch
                {
                    //ignored
                }
                finally
                {
                    try
                    {
                        BackgroundWorkerTask.Dispose();
                        BackgroundWorkerTask = null;
                        if (BackgroundWorkerCancelator != null)
                        {
                            BackgroundWorkerCancelator.Dispose();
                            BackgroundWorkerCancelator = null;
                        }
                    }
                    catch
                    {
                    }
                }
            }
        }

        public void Finalizar()
        {
            bool backgroundActive = false;

            BackgroundWorkerSetActive(backgroundActive);
            // Envíos por requerimiento, registrar el resumen de eventos pendiente
            if (EnviosPorRequerimientoConfigurados)
                RegistroEventoSobrevenidoResumenPendiente();
        }

        protected virtual void Dispose(bool disposing)
        {
            if (disposedValue) return;

            disposedValue = true;
            BackgroundWorkerSetActive(false);
        }

        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this);
        }

        #region Internals Cadenas de Registros

        // Carga el último registro de chaining localizado en la base de datos Si no la carga y lo guarda en memoria
        private Result<IChainingInfoContext> ChainingInfo_DB_Load(string SellerNIF)
        {
            string installationID = SoftwareInstallation.InstallationIdentifier;
            lock (ChainingInfoByNIF__Locker)
            {
                if (TSM_Dependencies != null)
                {
                    // Que el SQLiteDatabaseServicio.ChainingInfo_DB_Load implemente como buscar estando abierto si es el caso, ya lo miraré desde dentro
                    return TSM_Dependencies.ChainingInfo_DB_Load(installationID, SellerNIF);
                }
                else
                {
                    // Que el InternalDatabaseServicio.ChainingInfo_DB_Load implemente como buscar estando abierto, por el momento mantener cargado y buscar dentro
                    ChainingInfoByNIF.TryGetValue(SellerNIF, out ChainingInfo? c);
                    // Si no existe es que es el primer registro de alta en memoria para este NIF
                    return new ResultBuilder<IChainingInfoContext>(new ChainingInfoContextMemory() { ChainingInfoByNIF = ChainingInfoByNIF, InstallationID = installationID, SellerNIF = SellerNIF, ChainingInfo = c });
                }
            }
        }

        // Actualiza el último registro de chaining de un TaxRegistryAltra con todos los campos asignados
        // Despues de asignar todos los campos TaxRegistryAlta.ChainingInfoIn capturar la información del registro y proceder a su almacenamiento en BD.
        // uso de las claves por referencia (this, SellerNIF, Firma / TReg-Serie - ISO_TReg_Numero) (NIF, SN_SF_DN, TipoFactura)
        private Result ChainingInfo_DB_Update(TaxRegistry tReg, IChainingInfoContext info_ctx)
        {
            lock (ChainingInfoByNIF__Locker)
            {
                info_ctx.ChainingInfo = new ChainingInfo()
                {
                    PreviousDocSeriesNumber = tReg.InvoiceSeriesNumber,
                    PreviousDocSeries = tReg.InvoiceSeries,
                    PreviousDocNumber = tReg.InvoiceNumber,
                    PreviousDocIssueDate = DateOnly.FromDateTime(tReg.GenerationDateTime),
                    PreviousDocHash = tReg.Hash
                };

                return info_ctx.SaveChanges();
            }
        }

        // Carga el último registro de chaining de eventos localizado en la base de datos o si no lo carga y lo guarda en memoria
        private Result<IChainingTaxEventInfoContext> ChainingTaxEventInfo_DB_Load(string SellerNIF)
        {
            string installationID = SoftwareInstallation.InstallationIdentifier;
            lock (ChainingTaxEventInfo__Locker)
            {
                if (TSM_Dependencies != null)
                {
                    // Que el SQLiteDatabaseServicio.ChainingInfo_DB_Load implemente como buscar estando abierto si es el caso, ya lo miraré desde dentro
                    return TSM_Dependencies.ChainingTaxEventInfo_DB_Load(installationID, SellerNIF);
                }
                else
                {
                    // Que el InternalDatabaseServicio.ChainingInfo_DB_Load implemente como buscar estando abierto, por el momento mantener cargado y buscar dentro
                    ChainingTaxEventInfoByNIF.TryGetValue(SellerNIF, out ChainingTaxEventInfo? info);
                    // Si no existe es que es el primer registro de alta en memoria para este NIF
                    return new ResultBuilder<IChainingTaxEventInfoContext>(new ChainingTaxEventInfoContextMemory() { ChainingInfoByNIF = ChainingTaxEventInfoByNIF, InstallationID = installationID, SellerNIF = SellerNIF, ChainingInfo = info });
                }
            }
        }

        // Actualiza el último registro de chaining de un TaxRegistryAltra con todos los campos asignados
        // Despues de asignar todos los campos TaxRegistryAlta.ChainingInfoIn capturar la información del registro y proceder a su almacenamiento en BD.
        // uso de las claves por referencia (this, SellerNIF, Firma / TReg-Serie - ISO_TReg_Numero) (NIF, SN_SF_DN, TipoFactura)
        private Result ChainingTaxEventInfo_DB_Update(TaxEventRegistry tReg, IChainingTaxEventInfoContext info_ctx)
        {
            lock (ChainingTaxEventInfo__Locker)
            {
                info_ctx.ChainingInfo = new ChainingTaxEventInfo()
                {
                    PreviousEventType = tReg.EventType,
                    PreviousEventDateTimeZone = tReg.DateTimeZone,
                    PreviousEventHash = tReg.Hash
                };

                return info_ctx.SaveChanges();
            }
        }

        // Registrar los eventos de inicio de control, copia de seguridad recuperada y resumen por cada seller
        private void InicializaEventosControl(bool DatabaseChange)
        {
            if (TSM_Dependencies == null) return;

            // Primero cargar en memoria el inicio del último control hecho por el software para no repetir lo mismo
            foreach (string sellerNIF in ResumenEventosFacturacionByNIF.Keys)
            {
                Result<ITaxEventRegistryListContext> resultado = TSM_Dependencies.TaxEventRegistry_DB_Load(
                     loadEventRegistryList: false,
                     installationIdentifier: SoftwareInstallation.InstallationIdentifier, // installationIdentifier sólo éste
                     sellerNIF: sellerNIF, // sellerNIF sólo éste si no ""
                     startTimestamp: null, // startTimestamp rango inicial
                     endTimestamp: null, // endTimestamp rango final
                     idTaxEventRegistry: 0, // idTaxEventRegistry un id concreto o ninguno
                     eventype: TaxEventType.InicioControl, // eventType cualquier tipo o solo uno Automatico o Manual
                     last: true // indica si busca el más antiguo o el más reciente
                     );

                // Consultar el último registro de tipo inicio de control
                if (resultado.IsOK)
                {
                    if (resultado.Value.TaxEventRegistryList.Count == 0)
                    {
                        // Marcar el inicio del control
                        RegistroAltaEvento_InicioControl(sellerNIF);
                    }
                }

                // Es caso haya habido un cambio de base de datos registrar el hecho del cambio
                if (DatabaseChange)
                    RegistroAltaEvento_CopiaSeguridadRecuperada(sellerNIF);

                // Consultar el último registro de tipo resumén
                Result<ITaxEventRegistryListContext> resultadoResumen = TSM_Dependencies.TaxEventRegistry_DB_Load(
                     loadEventRegistryList: false,
                     installationIdentifier: SoftwareInstallation.InstallationIdentifier, // installationIdentifier sólo éste
                     sellerNIF: sellerNIF, // sellerNIF sólo éste si no ""
                     startTimestamp: null, // startTimestamp rango inicial
                     endTimestamp: null, // endTimestamp rango final
                     idTaxEventRegistry: 0, // idTaxEventRegistry un id concreto o ninguno
                     eventype: TaxEventType.Summary, // eventType cualquier tipo o solo uno Automatico o Manual
                     last: true // indica si busca el más antiguo o el más reciente
                     );

                // Tomar la fecha del último resumen registrado
                if (resultadoResumen.IsOK && resultadoResumen.Value.TaxEventRegistryList.Count == 1)
                {
                    ResumenEventosFacturacionByNIF[sellerNIF] = resultadoResumen.Value.TaxEventRegistryList[0].DateTimeZone.ToVeriFactuDatetimeOffsetFromISO8601();
                }
            }

            TomarResumenVentaHastaFechaMenos4Negativa();
        }

        private void TomarResumenVentaHastaFechaMenos4Negativa()
        {
            // No hay dependencias no se registra
            if (TSM_Dependencies == null) return;

            try
            {
                // Tomar resumen de registros de alta si el último resumen tiene más de 4 horas
                DateTimeOffset now = TimeProvider.GetLocalNow();
                DateTimeOffset nowMenos4Horas = now.AddHours(-4);

                foreach (var sellerNIF in ResumenEventosFacturacionByNIF.Keys)
                {
                    DateTimeOffset d = ResumenEventosFacturacionByNIF[sellerNIF];

                    // No solicitar registros cada vez ya se calcularon hasta aquí antes y la factura más tardia ya estará en el resumen guardado
                    if (d >= nowMenos4Horas) continue;

                    Result<TaxEventRegistry> r = RegistroAltaEvento_Resumen(sellerNIF, d.DateTime);
                    if (r.IsOK)
                    {
                        ResumenEventosFacturacionByNIF[sellerNIF] = r.Value.DateTimeZone.ToVeriFactuDatetimeOffsetFromISO8601();
                    }
                }
            }
            catch
            {
            }
        }

        private void RegistroEventoSobrevenidoResumenPendiente()
        {
            // No hay dependencias no se registra
            if (TSM_Dependencies == null) return;

            foreach (string sellerNIF in ResumenEventosFacturacionByNIF.Keys)
            {
                // Tomar resumen de registros de alta posteriores al último resumen
                DateTimeOffset d = ResumenEventosFacturacionByNIF[sellerNIF];
                Result<TaxEventRegistry> r = RegistroAltaEvento_Resumen(sellerNIF, d.DateTime);
                if (r.IsOK)
                {
                    ResumenEventosFacturacionByNIF[sellerNIF] = r.Value.DateTimeZone.ToVeriFactuDatetimeOffsetFromISO8601();
                }
            }
        }


        // Crear un evento de registro de inicio de control
        public Result<TaxEventRegistry> RegistroAltaEvento_InicioControl(string sellerNIF)
        {
            var info = new TaxEventInfo()
            {
                EventType = TaxEventType.InicioControl,
            };

            return RegistroAltaEvento(info, sellerNIF);
        }

        // Crear un evento de registro de final de control
        public Result<TaxEventRegistry> RegistroAltaEvento_FinalControl(string sellerNIF)
        {
            var info = new TaxEventInfo()
            {
                EventType = TaxEventType.FinalControl,
            };

            return RegistroAltaEvento(info, sellerNIF);
        }

        // Crear un evento de registro de copia de seguridad recuperada
        public Result<TaxEventRegistry> RegistroAltaEvento_CopiaSeguridadRecuperada(string sellerNIF)
        {
            var info = new TaxEventInfo()
            {
                EventType = TaxEventType.BackupRestored,
            };

            return RegistroAltaEvento(info, sellerNIF);
        }

        // Crear un evento de resumen de facturación validada entre las fechas proporcionadas.
        public Result<TaxEventRegistry> RegistroAltaEvento_Resumen(string sellerNIF, DateTime Inicio)
        {
            // Buscar resumen de facturas validadas entre la fecha de inicio indicada
            // y un final de los tiempos que llegará hasta ahora
            TaxEventInfoSummary summary = new TaxEventInfoSummary();

            var db = TSM_Dependencies;
            if (db != null)
            {
                // Según SellerNIF e InstallationID
                Result<TaxEventInfoSummary> resultado = TSM_Dependencies.Summary_DB_Load(SoftwareInstallation.InstallationIdentifier, sellerNIF, Inicio, new DateTime(2100, 1, 1));
                if (resultado.IsOK)
                {
                    summary = resultado.Value;
                }
            }

            var info = new TaxEventInfo() { EventType = TaxEventType.Summary, Summary = summary };

            return RegistroAltaEvento(info, sellerNIF);
        }



        // Detecta anomalías en el registro de eventos
        // Y genera un evento de anomalía por cada registro anómalo detectado
        public Result<TaxEventRegistry> RegistroAltaEvento_LanzarDeteccionAnomaliasRegistroEventos(string sellerNIF, DateTime Inicio, DateTime Final, ValidationProceses validationToDo)
        {
            IEnumerable<TaxEventRegistryAnomaly> anomalies = Array.Empty<TaxEventRegistryAnomaly>();
            int numEvents = 0;

            if (TSM_Dependencies != null)
            {
                // Cargar registros de eventos segun requerimientos
                Result<ITaxEventRegistryListContext> resultado = TSM_Dependencies.TaxEventRegistry_DB_Load(
                     loadEventRegistryList: false,
                     installationIdentifier: SoftwareInstallation.InstallationIdentifier, // installationIdentifier sólo éste
                     sellerNIF: sellerNIF, // sellerNIF sólo éste si no ""
                     startTimestamp: Inicio, // startTimestamp rango inicial
                     endTimestamp: Final, // endTimestamp rango final
                     idTaxEventRegistry: 0, // idTaxEventRegistry un id concreto o ninguno
                     eventype: null, // eventType cualquier tipo o solo uno Automatico o Manual
                     last: false // indica si busca el más antiguo o el más reciente
                     );

                if (resultado.IsOK)
                {
                    numEvents = resultado.Value.TaxEventRegistryList.Count;

                    TaxEventRegistryListValidator validator = new(resultado.Value.TaxEventRegistryList);
                    anomalies = validator.Validate(validationToDo);
                }
            }

            // Validado y registrado se genera el evento de tipo detección de anomalías de eventos
            TaxEventInfo taxEvent = GetInfoValidationEventRegistry(TaxEventType.AnomalyEventDetection, validationToDo, numEvents);

            Result<TaxEventRegistry> rs = RegistroAltaEvento(taxEvent, sellerNIF);

            // Register an event of anomaly detected
            foreach (TaxEventRegistryAnomaly a in anomalies)
            {
                RegistroAltaEvento_AnomaliaEvento(sellerNIF, a);
            }

            // Retorna el resultado de registro del evento
            return rs;
        }

        // Regsitra un evento de anomalía
        public Result<TaxEventRegistry> RegistroAltaEvento_AnomaliaEvento(string sellerNIF, TaxEventRegistryAnomaly anomalia)
        {
            var info = new TaxEventInfo()
            {
                EventType = TaxEventType.AnomalyEvent,
                AnomalyType = anomalia.TaxAnomaly,
                AnomalyEventType = anomalia.TipoEvento,
                AnomalyEventDateTimeZone = anomalia.FechaHoraHusoEvento,
                AnomalyEventHash = anomalia.Huella
            };

            return RegistroAltaEvento(info, sellerNIF);
        }

        // Detecta anomalías en los registros de facturación
        // Y genera un evento de anomalía por cada registro anómalo detectado
        public Result<TaxEventRegistry> RegistroAltaEvento_LanzarDeteccionAnomaliasRegistroFacturacion(string sellerNIF, DateTime Inicio, DateTime Final, ValidationProceses validationToDo)
        {
            IEnumerable<TaxRegistryAnomaly> anomalies = Array.Empty<TaxRegistryAnomaly>();
            int numEvents = 0;

            if (TSM_Dependencies != null)
            {
                // Cargar registros de facturación según requerimientos
                Result<ITaxRegistryListContext> resultado = TSM_Dependencies.TaxRegistry_DB_Load(
                     false, // loadTaxRegistryList cargar la lista de trabajos
                     sellerNIF, // sellerNIF sólo éste si no ""
                     null, // withRequirementCode solo los que tengan un Codigo de Requerimiento o todos
                     TaxSendingMode.UnderRequirement, // sendingMode cualquier modo o solo uno Automatico o Manual
                     null, // installationID Solo del instalationID o todos
                     null, // status sólo un status o todos
                     Inicio, // startTimestamp rango inicial
                     Final, // endTimestamp rango final
                     0, // idTaxRegistry un id concreto o ninguno
                     null, // requirementCode un requerimiento concreto o ninguno
                     SoftwareInstallation.InstallationIdentifier
                     );

                if (resultado.IsOK)
                {
                    // Validar registros cargados
                    numEvents = resultado.Value.TaxRegistryList.Count;

                    TaxRegistryListValidator validator = new(resultado.Value.TaxRegistryList);
                    anomalies = validator.Validate(validationToDo);
                }
            }

            // Validado y registrado se genera el evento de tipo detección de anomalías de facturación
            TaxEventInfo taxEvent = GetInfoValidationEventRegistry(TaxEventType.AnomalyInvoicingDetection, validationToDo, numEvents);

            Result<TaxEventRegistry> rs = RegistroAltaEvento(taxEvent, sellerNIF);

            // Register an event of anomaly detected
            foreach (TaxRegistryAnomaly a in anomalies)
            {
                RegistroAltaEvento_AnomaliaFacturacion(sellerNIF, a);
            }

            // Retorna el resultado de registro del evento
            return rs;
        }

        // Regsitra un evento de anomalía de facturación
        public Result<TaxEventRegistry> RegistroAltaEvento_AnomaliaFacturacion(string sellerNIF, TaxRegistryAnomaly anomalia)
        {
            var info = new TaxEventInfo()
            {
                EventType = TaxEventType.AnomalyInvoicingEvent,
                AnomalyType = anomalia.TaxAnomaly,
                AnomalySellerID = anomalia.SellerNIF,
                AnomalyDocumentID = anomalia.SerieNumero,
                AnomalyDocumentDate = anomalia.FechaHoraExpedicion
            };

            return RegistroAltaEvento(info, sellerNIF);
        }

        // Construir un registro de evento y añadirlo automáticamente a la cadena de eventos.
        // Devuelve un TaxEventRegistry neutro si la cadena de control está desactivada
        public Result<TaxEventRegistry> RegistroAltaEvento(TaxEventInfo eventInfo, string sellerNIF)
        {
            // Localizar el TaxSistemManager que corresponde a este SellerNIF
            if (!TaxSystemDTO_SET.TryGetTaxSystemDTOByNIF(sellerNIF, out TaxSystemDTO taxSystemDTO))
                return Resources.Error_SellerNoRegistrado(sellerNIF).ToResult<TaxEventRegistry>();

            DateTimeOffset dateTimeNow = TimeProvider.GetLocalNow();
            if (taxSystemDTO.SellerInfo.NeedsTransitionReset(dateTimeNow.Date))
                return Resources.Error_SellerNeedsReset(sellerNIF).ToResult<TaxEventRegistry>();

            // Si la gestión de TaxControl está desactivada simplemente está haciendo un
            // trabajo de cálculo sin registro alguno, pero se dejará accesible.
            if (!taxSystemDTO.SellerInfo.TaxControlEnabledOnDate(DateOnly.FromDateTime(dateTimeNow.Date)))
                return new ResultBuilder<TaxEventRegistry>(TaxEventRegistry.RegistroNeutro());

            if (!taxSystemDTO.SellerInfo.HasTaxEventRegistryManagement())
                return new ResultBuilder<TaxEventRegistry>(TaxEventRegistry.RegistroNeutro());

            // Cargar último registro chaining y añadírselo al evento
            Result<IChainingTaxEventInfoContext> c_info = ChainingTaxEventInfo_DB_Load(sellerNIF);
            if (c_info.HasErrors) return c_info.ToNoValueResult<TaxEventRegistry>();

            eventInfo.DateTimeZone = dateTimeNow.ToVeriFactuDatetimeStringISO8601();
            eventInfo.Chaining = c_info.Value.ChainingInfo;

            // Generar registro de alta
            Result<TaxEventRegistry> result = taxSystemDTO.TaxEngine.RegistroAltaEvento(dateTimeNow, eventInfo, taxSystemDTO);

            if (result.IsOK)
            {
                // Actualizar el registro de chaining la siguiente vez
                TaxEventRegistry tReg = result.Value;

                Result r = ChainingTaxEventInfo_DB_Update(tReg, c_info.Value);
                if (r.HasErrors) return r.ToNoValueResult<TaxEventRegistry>();

                if (TSM_Dependencies != null)
                {
                    Result writeResult = TSM_Dependencies.TaxEventRegistry_DB_Add(tReg);
                    if (writeResult.HasErrors) return writeResult.ToNoValueResult<TaxEventRegistry>();
                }
            }
            return result;
        }

        private TaxEventInfo GetInfoValidationEventRegistry(TaxEventType taxEventType, ValidationProceses validationToDo, int validatedEvents)
        {
            TaxEventInfo retorno = new();

            retorno.EventType = taxEventType;
            retorno.CheckHashIntegrity = false;
            retorno.CheckHashIntegrityNum = 0;
            retorno.CheckSignatureIntegrity = false;
            retorno.CheckSignatureIntegrityNum = 0;
            retorno.CheckChainTraceability = false;
            retorno.CheckChainTraceabilityNum = 0;
            retorno.CheckDateTraceability = false;
            retorno.CheckDateTraceabilityNum = 0;
 
            if (validationToDo.HasFlag(ValidationProceses.SelfHash))
            {
                retorno.CheckHashIntegrity = true;
                retorno.CheckHashIntegrityNum = validatedEvents;
            }
            if (validationToDo.HasFlag(ValidationProceses.SelfSignature))
            {
                retorno.CheckSignatureIntegrity = true;
                retorno.CheckSignatureIntegrityNum = validatedEvents;
            }
            if (validationToDo.HasFlag(ValidationProceses.ChainInfo))
            {
                retorno.CheckChainTraceability = true;
                retorno.CheckChainTraceabilityNum = validatedEvents;
            }
            if (validationToDo.HasFlag(ValidationProceses.ChainDates))
            {
                retorno.CheckDateTraceability = true;
                retorno.CheckDateTraceabilityNum = validatedEvents;
            }

            return retorno;
        }

        #endregion
    }
}
