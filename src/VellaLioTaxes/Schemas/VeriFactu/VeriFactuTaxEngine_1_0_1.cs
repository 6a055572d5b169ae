using VellaLio.Infrastructure;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.TaxSystem;
using VellaLio.Taxes.Test;
using VellaLio.Taxes.Verifactu.RegistroEventos;
using VellaLio.Taxes.VeriFactu;
using VellaLio.Taxes.WebService;
using System.ServiceModel;
using System.ServiceModel.Security;
using System.Xml;
using Esquema = VellaLio.Taxes.Schemas.VeriFactu_1_0_1;

namespace VellaLio.Taxes.Schemas.VeriFactu;

/// <summary>
///   Motor propio para la version 1.0.1 del sistema VeriFactu, que atiende al portal 1.0.4
/// </summary>
public class VeriFactuTaxEngine_1_0_1 : TaxEngine
{
    internal const String PrefijoMainFault = @"SoapFault_";

    private Esquema.sfPortTypeVerifactuClient? clienteWeb;

    private Esquema.sfPortTypePorRequerimientoClient? clienteWebRequerimiento;

    private Int32 maximoRegistrosEnvio = 1000;

    /// <summary>
    ///   Constructor
    /// </summary>
    /// <param name="fiscalControlVersion">Información de la versión del sistema de control fiscal</param>
    /// <param name="timeProvider">Tiempo</param>
    public VeriFactuTaxEngine_1_0_1(FiscalControlVersion fiscalControlVersion, TimeProvider timeProvider) : base(fiscalControlVersion, timeProvider)
    {
        // cargo el valor máximo de envíos de un registro
        if (fiscalControlVersion.VeriFactuVersionConfig is not null)
            this.maximoRegistrosEnvio = fiscalControlVersion.VeriFactuVersionConfig.MaxSendingItems;
    }

    /// <summary>
    ///   Configurar el motor con los datos del empresario y el certificado
    /// </summary>
    /// <param name="sellerInfo">Datos del emisor de los registros</param>
    /// <param name="sellerInfoOnDate">Datos de validez</param>
    /// <returns>Resultado de la operación</returns>
    public override Result Configurar(SellerInfo sellerInfo, SellerInfoOnDate sellerInfoOnDate)
    {
        if (sellerInfo is not null)
        {
            if (sellerInfoOnDate is not null && sellerInfoOnDate.CertificateInfo is not null)
            {
                this.CrearClienteSistemaVeriFactu(
                        sellerInfo.TaxControlTestMode,
                        sellerInfoOnDate.CertificateInfo.TaxType,
                        sellerInfoOnDate.CertificateInfo.Certificate);

                this.CrearClienteVeriFactuPorRequerimiento(
                        sellerInfo.TaxControlTestMode,
                        sellerInfoOnDate.CertificateInfo.TaxType,
                        sellerInfoOnDate.CertificateInfo.Certificate);
            }
            else
                return Resources.Error_SellerSinCertificado(sellerInfo.SellerNIF).ToResult();
        }
        else
            return Resources.Error_SellerInfoNull.ToResult();

        return Result.OK_static;
    }

    /// <summary>
    ///   Configurar la dirección del punto destino de envio de información, en caso de la versión de portal VeriFactu 1.0.4
    ///   se configuran dos endopints, para recibir dos clases de envíos
    /// </summary>
    /// <param name="testMode">Si es true se usa el entorno de pruebas</param>
    /// <param name="certificateType">Tipo del certificado que se está usando</param>
    /// <param name="clientCertificate">Instancia del certificado cliente seleccionado</param>
    private void CrearClienteSistemaVeriFactu(Boolean testMode, X509Certificate.CertificateType certificateType, System.Security.Cryptography.X509Certificates.X509Certificate2? clientCertificate)
    {
        var endpointConfiguration = Esquema.sfPortTypeVerifactuClient.EndpointConfiguration.SistemaVerifactu;

        // antes de autenticar la web, tengo que decidir el portal
        if (testMode)
        {
            if (certificateType == X509Certificate.CertificateType.CompanySeal)
                endpointConfiguration = Esquema.sfPortTypeVerifactuClient.EndpointConfiguration.SistemaVerifactuSelloPruebas;
            else
                endpointConfiguration = Esquema.sfPortTypeVerifactuClient.EndpointConfiguration.SistemaVerifactuPruebas;
        }
        else
        {
            // si tiene certificado de sello de empresa, tiene que usar el portal de sello
            if (certificateType == X509Certificate.CertificateType.CompanySeal)
                endpointConfiguration = Esquema.sfPortTypeVerifactuClient.EndpointConfiguration.SistemaVerifactuSello;
            else
                endpointConfiguration = Esquema.sfPortTypeVerifactuClient.EndpointConfiguration.SistemaVerifactu;
        }

        // ahora autenticar la web
        this.clienteWeb = new Esquema.sfPortTypeVerifactuClient(endpointConfiguration);
        // indicar que la autenticación del cliente se hace con el certificado cliente
        ((BasicHttpBinding)this.clienteWeb.Endpoint.Binding).Security.Transport.ClientCredentialType = HttpClientCredentialType.Certificate;
        this.clienteWeb.ClientCredentials.ClientCertificate.Certificate = clientCertificate;
    }

    private void CrearClienteVeriFactuPorRequerimiento(Boolean testMode, X509Certificate.CertificateType certificateType, System.Security.Cryptography.X509Certificates.X509Certificate2? clientCertificate)
    {
        var endpointConfiguration = Esquema.sfPortTypePorRequerimientoClient.EndpointConfiguration.SistemaRequerimiento;

        // antes de autenticar la web, tengo que decidir el portal
        if (testMode)
        {
            if (certificateType == X509Certificate.CertificateType.CompanySeal)
                endpointConfiguration = Esquema.sfPortTypePorRequerimientoClient.EndpointConfiguration.SistemaRequerimientoSelloPruebas;
            else
                endpointConfiguration = Esquema.sfPortTypePorRequerimientoClient.EndpointConfiguration.SistemaRequerimientoPruebas;
        }
        else
        {
            // si tiene certificado de sello de empresa, tiene que usar el portal de sello
            if (certificateType == X509Certificate.CertificateType.CompanySeal)
                endpointConfiguration = Esquema.sfPortTypePorRequerimientoClient.EndpointConfiguration.SistemaRequerimientoSello;
            else
                endpointConfiguration = Esquema.sfPortTypePorRequerimientoClient.EndpointConfiguration.SistemaRequerimiento;
        }

        // ahora autenticar la web
        this.clienteWebRequerimiento = new Esquema.sfPortTypePorRequerimientoClient(endpointConfiguration);
        // indicar que la autenticación del cliente se hace con el certificado cliente
        ((BasicHttpBinding)this.clienteWebRequerimiento.Endpoint.Binding).Security.Transport.ClientCredentialType = HttpClientCredentialType.Certificate;
        this.clienteWebRequerimiento.ClientCredentials.ClientCertificate.Certificate = clientCertificate;

    }

    /// <summary>
    ///   Generación de la huella electrónica y XML de justificante de presentación de registro de factura de alta
    /// </summary>
    /// <param name="fiscalDocument">Documento fiscal emitido en Pyme Cloud</param>
    /// <param name="taxSystemDTO">Diccionario de interfaces para obtener informacion</param>
    /// <returns>Resultado de la operación</returns>
    public override Result<TaxRegistry?> RegistroAlta(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
    {
        return VeriFactu_1_0_1.RegistroAlta(fiscalDocument, taxSystemDTO);
    }

    /// <summary>
    ///   Aplicar una corrección de una factura normal o simplificada haciendo un nuevo registro de facturación con los datos corregidos, o anulando el registro inicial.
    ///   La anulación se hace con un registro rectificado de anulación especificando los motivos de la anulación antes de aplicar en Pyme Cloud.
    ///   La modificación de los datos de la cuenta fiscal se hace con un registro de alta de aplicación de correcciones
    /// </summary>
    /// <param name="taxRegistryInicial">Instancia del registro incial que hay que corregir</param>
    /// <param name="fiscalDocument">Datos corregidos de la factura inicial</param>
    /// <param name="taxSystemDTO">Diccionario con las interfaces de los repositorios necesarias para un envio</param>
    /// <returns>Resultado de la aplicación de la corrección</returns>
    public override Result AplicaCorreccion(TaxRegistry taxRegistryInicial, FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
    {
        return VeriFactu_1_0_1.AplicarCorreccion(taxRegistryInicial, fiscalDocument, taxSystemDTO);
    }

    /// <summary>
    ///   Envío de una serie de registros de factura a la AEAT
    /// </summary>
    /// <param name="webRequest">Series de registros de la factura con el alta inicial o con la corrección </param>
    /// <returns>Resultado del envío de registros, con el número de registros en error y los números de justificante de creación de los registros </returns>
    public override async Task<Result<TaxWebResponse>> Enviar(TaxWebRequest webRequest)
    {
        // control de errores generales
        try
        {
            if (this.clienteWeb is null && this.clienteWebRequerimiento is null)
                return Resources.Error_VeriFactuClienteWeb.ToResult<TaxWebResponse>();

            // formar el request de envio LROpeSIF
            Boolean fueraDeMargen = false;

            // primero preparar el request a partir del webrequest
            Boolean hayQueEnviarMasDeMax = false;
            if (webRequest.TaxRegistryLines.Count > this.maximoRegistrosEnvio)
            {
                hayQueEnviarMasDeMax = true;
                webRequest.TaxRegistryLines = webRequest.TaxRegistryLines.Take(this.maximoRegistrosEnvio).ToList();
            }

            var oTik = new Esquema.RegFactuSistemaFacturacion()
            {
                Cabecera = new Esquema.CabeceraType()
                {
                    ObligadoEmision = new Esquema.PersonaFisicaJuridicaESType()
                    {
                        NIF = webRequest.SellerNIF,
                        NombreRazon = webRequest.NombreRazon
                    }
                },
                RegistroFactura = webRequest.TaxRegistryLines.Select(this.MapToRegistroFactura).ToArray()
            };

            // si no hay requerimiento es envio voluntario 
            if (String.IsNullOrEmpty(webRequest.RequirementCode))
            {
                // incluir el bloque de incidencia en caso de que siga habiendo periodo transitorio
                oTik.Cabecera.RemisionVoluntaria = new Esquema.CabeceraTypeRemisionVoluntaria();

                // calcular si nos hemos retrasado más de lo permitido -> incidencia
                if (webRequest.RetardoEnvioSuperado(110))
                {
                    // se informa que este envío se ha demorado más de lo esperado
                    fueraDeMargen = true;
                    oTik.Cabecera.RemisionVoluntaria.Incidencia = Esquema.IncidenciaType.S;
                    oTik.Cabecera.RemisionVoluntaria.IncidenciaSpecified = true;
                }

                // --------------------------------------------
                // AEAT - comunicar fin de periodo transitorio = transitionDate - 1 cuando TransitionActive
                SellerInfo sif = webRequest.TaxSystemDTO.SellerInfo;
                if (sif.TransitionActive)
                     oTik.Cabecera.RemisionVoluntaria.FechaFinVeriFactu = sif.TransitionDate.AddDays(-1).ToFechaVeriFactuString();
            }
            else
            {
                // es un requerimiento
                oTik.Cabecera.RemisionRequerimiento = new Esquema.CabeceraTypeRemisionRequerimiento()
                {
                    RefRequerimiento = webRequest.RequirementCode,
                    FinRequerimiento = MapToFinRequerimiento(webRequest.RequirementEnd)
                };
            }

            Esquema.RegFactuSistemaFacturacionResponse respuestaWeb;
            try
            {
                // enviar request para el portal 1.0.4
                respuestaWeb = await this.EnviarVeriFactu(oTik, webRequest.TaxSendingMode);
            }
            catch (FaultException exFault)
            {
                return this.AEmitirFault(webRequest, exFault.Message);
            }
            catch (EndpointNotFoundException exNF)
            {
                return this.AEmitirElementNotFound(exNF.Message);
            }
            catch (ProtocolException exProt)
            {
                return this.AEmitirSoapFault(webRequest, exProt.Message);
            }
            catch (MessageSecurityException mse)
            {
                return this.AEmitirMessageSecurity(webRequest, mse);
            }
            catch (Exception ex)
            {
                // para las pruebas de cadena de certificados se devengan estas excepciones de seguridad, pero se lanza una excepción general
                String mensageExceptio = ex.Message;
                if (mensageExceptio.Contains(@"The socket connection was aborted")
                 && mensageExceptio.Contains(@"SendTimeout"))
                {
                    return this.AEmitirElementNotFound(mensageExceptio);
                }
                else
                {
                    return this.AEmitirGeneral(webRequest, mensageExceptio);
                }
            }

            var r = respuestaWeb.RespuestaRegFactuSistemaFacturacion;

            // preparar los registros XML de la respuesta
            TaxWebResponse taxWebResponse = new()
            {
                SegundosSiguienteEnvio = this.ParseIntValue(r.TiempoEsperaEnvio, 0),
                EstadoGlobalEnvio = EstadoEnvioToEstadoEnvioPortal(r.EstadoEnvio),
                FueraDeMargen = fueraDeMargen,
                RegistrosModificados = 0,
                ErroresComunicacion = false,
                ErroresComunicacionMsg = ""
            };

            // en la respuesta a partir de la 1.0.4 se devuelven las respuestas a las líneas
            if (r.RespuestaLinea is not null)
            {


                // modificar los registros enviados a partir de las respuestas 
                // leer los datos para codificar la respuesta de las líneas del envío
                String csv = r.CSV ?? "";
                String nifPresentador = r.DatosPresentacion?.NIFPresentador ?? "";
                DateTimeOffset engineTime = r.DatosPresentacion?.TimestampPresentacion ?? this.EngineTimeProvider.GetLocalNow();

                Int32 numeroRegistros = webRequest.TaxRegistryLines.Count;
                Int32 numeroRespuestas = r.RespuestaLinea.Count();
                if (numeroRegistros != numeroRespuestas)
                    return Resources.Error_VeriFactuRespIncoherente(Resources.Error_RegistrosNumeroNecesarios).ToResult<TaxWebResponse>();

                for (Int32 p = 0; p < numeroRespuestas; p++)
                {
                    // tomar el registro original y su respuesta para comprobar si está duplicado
                    TaxRegistry taxRegistry = webRequest.TaxRegistryLines[p];
                    Esquema.RespuestaExpedidaType respuestaExpedida = r.RespuestaLinea[p];

                    if (respuestaExpedida.IDFactura.NumSerieFactura != taxRegistry.InvoiceSeriesNumber)
                        return Resources.Error_VeriFactuRespIncoherente(Resources.Error_RegistroNoCorrespondeRespuesta).ToResult<TaxWebResponse>();

                    // leer las respuestas de cada registro
                    String valorCSVRegistro = csv;
                    if (respuestaExpedida.RegistroDuplicado is not null && respuestaExpedida.RegistroDuplicado.IdPeticionRegistroDuplicado is not null)
                    {
                        // registro duplicado, tenemos la solución, si no lo estaba
                        // solución 1: intercambiar el csv por el devuelto cuando la huella de la factura es la que nosotros hemos enviado
                        var huellaFacturaCloud = await this.ConsultarHuellaFacturaCloud(taxRegistry);
                        if (huellaFacturaCloud == taxRegistry.Hash)
                        {
                            valorCSVRegistro = respuestaExpedida.RegistroDuplicado.IdPeticionRegistroDuplicado;
                            respuestaExpedida.RegistroDuplicado = null;
                            // corrijo la respuesta al correcto
                            respuestaExpedida.EstadoRegistro = Esquema.EstadoRegistroType.Correcto;
                            respuestaExpedida.CodigoErrorRegistro = "";
                            respuestaExpedida.DescripcionErrorRegistro = "";
                        }
                    }

                    // realizar las actualizaciones necesarias en datos de respuesta del registro
                    this.RelacionarRespuestaConRegistro(respuestaExpedida, taxRegistry, valorCSVRegistro, engineTime.DateTime);
                    taxWebResponse.RegistrosModificados++;
                }
            }

            // si el envío ha ido bien reducir los segundos al mínimo porque no tenemos margen de tiempo de espera
            if (hayQueEnviarMasDeMax
            && taxWebResponse.ErroresComunicacion == false)
            {
                taxWebResponse.SegundosSiguienteEnvio = 0;
            }

            return new ResultBuilder<TaxWebResponse>(taxWebResponse);

        } // cierre del control de errores generales
        catch (Exception ex)
        {
            return this.AEmitirGeneral(webRequest, ex.Message);
        }
    }

    /// <summary>
    ///   Convertir el enumerado de finrequerimiento de parte del registro, al enumerado de parte del webservice
    /// </summary>
    /// <param name="finRequirimiento"> Enumerado de finrequerimiento de parte del registro</param>
    /// <returns> Enumerado de finrequerimiento de parte del webservice</returns>
    private static Esquema.FinRequerimientoType MapToFinRequerimiento(Boolean finRequirimiento)
    {
        if (finRequirimiento)
        {
            return Esquema.FinRequerimientoType.S;
        }
        else
        {
            return Esquema.FinRequerimientoType.N;
        }
    }

    /// <summary>
    ///   Enviar el datagrama solicitado con los datos del registro de facturación de alta o anulación
    /// </summary>
    /// <param name="oTik">datagrama del tique</param>
    /// <param name="taxSendingMode">Modo de envio</param> 
    /// <returns>Retorno de la invocacion del servicio</returns>
    private async Task<Esquema.RegFactuSistemaFacturacionResponse> EnviarVeriFactu(Esquema.RegFactuSistemaFacturacion oTik, TaxSendingMode taxSendingMode)
    {
        Esquema.RegFactuSistemaFacturacionResponse sendVeriFactuResponse;

        // dependiendo del tipo de cliente, enviar por una u otra interfaz (endpoint)
        if (taxSendingMode != TaxSendingMode.UnderRequirement
         && this.clienteWeb is not null)
        {
            sendVeriFactuResponse = await this.clienteWeb.RegFactuSistemaFacturacionAsync(oTik);
        }
        else if (taxSendingMode == TaxSendingMode.UnderRequirement
         && this.clienteWebRequerimiento is not null)
        {
            sendVeriFactuResponse = await this.clienteWebRequerimiento.RegFactuSistemaFacturacionAsync(oTik);
        }
        else
        {
            sendVeriFactuResponse = new Esquema.RegFactuSistemaFacturacionResponse();
        }

        return sendVeriFactuResponse;
    }

    /// <summary>
    ///   Dado el registro de la factura, consultar en el portal hacienda la huella de la factura indicada, este método se usa para 
    ///   detectar errores de pseudo duplicados (problemas de TimeOut) y de a veces registros ya presentados, y tratar de corregir
    ///   el estado a "Presentado", solo detecta estos errores
    /// </summary>
    /// <param name="taxRegistry">Instancia del registro inicial que se pretende comprobar en el portal de Hacienda para ver si se envio correctamente</param>
    /// <returns>Retorno de la invocacion del servicio</returns>
    public async Task<String> ConsultarHuellaFacturaCloud(TaxRegistry taxRegistry)
    {
        try
        {
            // para consultar la factura tengo que tomar datos de identificación de la factura de los datos del formato XML
            var sNIF = taxRegistry.SellerNIF;
            var sNombreRazon = "";
            String numSerieFactura = taxRegistry.InvoiceSeriesNumber;
            DateOnly fechaGeneracion = DateOnly.FromDateTime(taxRegistry.GenerationDateTime);

            // extraer del XML el campo IDEmisorFactura de la factura, para el caso de que vengan datos de la huella con los del cliente y no del emisor
            String xmlFactura = ZipUtils.UnzipBytes(taxRegistry.XmlZipRegistry);
            String campoNIFEmisor = XmlUtils.ExtraerValorCampo(xmlFactura, "IDEmisorFactura");
            if (!String.IsNullOrEmpty(campoNIFEmisor))
            {
                sNIF = campoNIFEmisor;
            }

            // extraer del XML el campo FechaExpedicionFactura en formato dd-MM-yyyy del formato XML de la factura
            String campoFechaExpedicionFactura = XmlUtils.ExtraerValorCampo(xmlFactura, "FechaExpedicionFactura");
            if (!String.IsNullOrEmpty(campoFechaExpedicionFactura))
            {
                fechaGeneracion = campoFechaExpedicionFactura.ToVeriFactuDateOnly();
            }

            // en la fecha de operación tomamos la fecha de expedición
            DateOnly fechaOperacion = fechaGeneracion;

            // ahora ejecutar la consulta
            String hashEncontrado = await this.ConsultarHuellaFacturaCloud(sNIF, sNombreRazon, numSerieFactura, fechaGeneracion, fechaOperacion);
            return hashEncontrado;
        }
        catch
        {
            return "";
        }
    }

    /// <summary>
    ///   Dados los datos de la factura consultar en el portal hacienda la huella de la factura indicada, este método se usa para 
    ///   detectar errores de pseudo duplicados (problemas de TimeOut) y de a veces registros ya presentados, y tratar de corregir
    ///   el estado a "Presentado", solo detecta estos errores
    /// </summary>
    /// <param name="sNIF">NIF del emisor</param>
    /// <param name="sNombreRazon">Nombre razón del emisor</param>
    /// <param name="numSerieFactura">Número de serie de factura</param>
    /// <param name="fechaGeneracion">Fecha de generación</param>
    /// <param name="fechaOperacion">Fecha de operación</param>
    /// <returns>Retorno de la comprovación de que exista la factura a partir de la huella</returns>
    public async Task<String> ConsultarHuellaFacturaCloud(String sNIF, String sNombreRazon, String numSerieFactura, DateOnly fechaGeneracion, DateOnly fechaOperacion)
    {
        // sin cliente web no se puede consultar
        if (this.clienteWeb is null)
        {
            return "";
        }

        // preparar la solicitud
        var oTik = new Esquema.ConsultaFactuSistemaFacturacionType()
        {
            Cabecera = new Esquema.CabeceraConsultaSf()
            {
                IDVersion = Esquema.VersionType.Item10,
                Item = new Esquema.ObligadoEmisionConsultaType()
                {
                    NIF = sNIF,
                    NombreRazon = sNombreRazon
                }
            },
            FiltroConsulta = new Esquema.LRFiltroRegFacturacionType()
            {
                NumSerieFactura = numSerieFactura,
                FechaExpedicionFactura = new Esquema.FechaExpedicionConsultaType()
                {
                    Item = fechaGeneracion.ToVeriFactuString()
                },
                PeriodoImputacion = new Esquema.PeriodoImputacionType()
                {
                    Ejercicio = fechaOperacion.Year.ToString(),
                    Periodo = ObtenerTmePeriodo(fechaOperacion.Month)
                }
            }
        };

        try
        {
            // seleccionar la interfaz para consultar
            Esquema.ConsultaFactuSistemaFacturacionResponse sendVeriFactuResponse;

            sendVeriFactuResponse = await this.clienteWeb.ConsultaFactuSistemaFacturacionAsync(oTik);


            // leer la respuesta
            if (sendVeriFactuResponse is not null &&
                sendVeriFactuResponse.RespuestaConsultaFactuSistemaFacturacion is not null &&
                sendVeriFactuResponse.RespuestaConsultaFactuSistemaFacturacion.ResultadoConsulta == Esquema.ResultadoConsultaType.ConDatos &&
                sendVeriFactuResponse.RespuestaConsultaFactuSistemaFacturacion.RegistroRespuestaConsultaFactuSistemaFacturacion is not null &&
                sendVeriFactuResponse.RespuestaConsultaFactuSistemaFacturacion.RegistroRespuestaConsultaFactuSistemaFacturacion.Length > 0)
            {
                return sendVeriFactuResponse.RespuestaConsultaFactuSistemaFacturacion.RegistroRespuestaConsultaFactuSistemaFacturacion[0].DatosRegistroFacturacion.Huella;
            }
        }
        catch (Exception e)
        {
            System.Console.WriteLine(e.Message);
        }

        return "";
    }

    /// <summary>
    ///   Convertir el periodo de imputación consultado de entero a tipo periodo que usa el sistema
    /// </summary>
    /// <param name="mes"> Número del mes </param>
    /// <returns> Periodo de imputación del sistema </returns>
    private static Esquema.TipoPeriodoType ObtenerTmePeriodo(Int32 mes)
    {
        return mes switch
        {
            1 => Esquema.TipoPeriodoType.Item01,
            2 => Esquema.TipoPeriodoType.Item02,
            3 => Esquema.TipoPeriodoType.Item03,
            4 => Esquema.TipoPeriodoType.Item04,
            5 => Esquema.TipoPeriodoType.Item05,
            6 => Esquema.TipoPeriodoType.Item06,
            7 => Esquema.TipoPeriodoType.Item07,
            8 => Esquema.TipoPeriodoType.Item08,
            9 => Esquema.TipoPeriodoType.Item09,
            10 => Esquema.TipoPeriodoType.Item10,
            11 => Esquema.TipoPeriodoType.Item11,
            12 => Esquema.TipoPeriodoType.Item12,
            _ => Esquema.TipoPeriodoType.Item01
        };
    }

    #region Método para relacionar la respuesta de una alta con la generación de registros

    /// <summary>
    ///   Método para relacionar la respuesta con el resto de datos que haya que almacenar del registro
    /// </summary>
    /// <param name="respuestaExpedida">Respuesta del portal de hacienda en el envío de datos de un registro</param>
    /// <param name="taxRegistry">Objeto que representa el registro de hacienda a actualizar con los datos de respuesta</param>
    /// <param name="respuestaPresentacion">CSV del envio tal como lo de vuelve la interfaz</param>
    /// <param name="engineTime">Fecha y hora de presentación de la respuesta</param>
    private void RelacionarRespuestaConRegistro(
        Esquema.RespuestaExpedidaType respuestaExpedida,
        TaxRegistry taxRegistry,
        String respuestaPresentacion,
        DateTime engineTime)
    {
        taxRegistry.Pending = false;
        taxRegistry.CloudTrackingCode = respuestaPresentacion;
        taxRegistry.CloudPresentationDate = engineTime;

        taxRegistry.CloudErrorCode = respuestaExpedida.CodigoErrorRegistro;
        if (taxRegistry.CloudErrorCode is null) taxRegistry.CloudErrorCode = "";
        taxRegistry.CloudErrorMessage = respuestaExpedida.DescripcionErrorRegistro ?? "";

        // registro duplicado
        var registroDuplicado = respuestaExpedida.RegistroDuplicado;
        if (registroDuplicado is not null)
        {
            taxRegistry.CloudDuplicateId = registroDuplicado.IdPeticionRegistroDuplicado ?? "";
            // si se ha duplicado se marca como aceptado duplicado y el ID del registro anterior queda como TrackingCode
            if (taxRegistry.CloudDuplicateId != "")
            {
                taxRegistry.CloudStatus = CloudStatus.StatusAcceptedDuplicadaTime;
                taxRegistry.CloudTrackingCode = taxRegistry.CloudDuplicateId;
                return;
            }
        }

        // averiguar los campos que informan si hay registro previo
        var estadoOperacion = respuestaExpedida.Operacion.TipoOperacion;
        var sinRegistroPrevio = this.MapToSinRegistroPrevio(respuestaExpedida.Operacion.SinRegistroPrevio, respuestaExpedida.Operacion.SinRegistroPrevioSpecified);
        var esSubsanacion = this.MapToSubsanacion(respuestaExpedida.Operacion.Subsanacion, respuestaExpedida.Operacion.SubsanacionSpecified);
        var esRechazoPrevio = this.MapToRechazoPrevio(respuestaExpedida.Operacion.RechazoPrevio, respuestaExpedida.Operacion.RechazoPrevioSpecified);

        var estadoRegistro = EstadoRegistroToEstadoEnvioPortal(respuestaExpedida.EstadoRegistro);
        taxRegistry.ComputeClodstatus(estadoRegistro); // teniendo en cuenta que es del VeriFactu 1.0.1 aunque distingue poco
    }

    /// <summary>
    ///   Convertir del enum de la interfaz del portal a la enumeración genérica
    /// </summary>
    /// <param name="estadoRegistroCodificado">Estado del registro codificado en el formato de la web</param>
    /// <returns>Estado del envío de registros al webservice en el formato que quiere Pyme Cloud</returns>
    private EstadoEnvio EstadoRegistroToEstadoEnvioPortal(Esquema.EstadoRegistroType estadoRegistroCodificado)
    {
        switch (estadoRegistroCodificado)
        {
            case Esquema.EstadoRegistroType.Correcto:
                return EstadoEnvio.Correcto;
            case Esquema.EstadoRegistroType.AceptadoConErrores:
                return EstadoEnvio.ParcialmenteCorrecto;
            case Esquema.EstadoRegistroType.Incorrecto:
                return EstadoEnvio.Incorrecto;
            default:
                return EstadoEnvio.SinEnvios;
        }
    }

    /// <summary>
    ///   Convertir del enum de portal a la enumeración genérica
    /// </summary>
    /// <param name="estadoEnvioCodificado">Estado del envío codificado en el formato de la web</param>
    /// <returns>Estado del envío de registros al webservice en el formato que quiere Pyme Cloud</returns>
    private EstadoEnvio EstadoEnvioToEstadoEnvioPortal(Esquema.EstadoEnvioType estadoEnvioCodificado)
    {
        switch (estadoEnvioCodificado)
        {
            case Esquema.EstadoEnvioType.Correcto:
                return EstadoEnvio.Correcto;
            case Esquema.EstadoEnvioType.ParcialmenteCorrecto:
                return EstadoEnvio.ParcialmenteCorrecto;
            case Esquema.EstadoEnvioType.Incorrecto:
                return EstadoEnvio.Incorrecto;
            default:
                return EstadoEnvio.Incorrecto;
        }
    }

    /// <summary>
    ///   Transformar de cadena de texto con número a un número entero
    /// </summary>
    /// <param name="valor">Cadena de texto con el número</param>
    /// <param name="valorPorDefecto"> Valor por defecto en caso de que no sea un número </param>
    /// <returns>Número entero</returns>
    private Int32 ParseIntValue(String? valor, Int32 valorPorDefecto)
    {
        if (String.IsNullOrEmpty(valor))
            return valorPorDefecto;
        if (Int32.TryParse(valor, out Int32 valorInt))
        {
            return valorInt;
        }
        else
        {
            return valorPorDefecto;
        }
    }

    /// <summary>
    ///   Enumerado que representa si hay algún rechazo por validación previa en un envío de la Agencia Tributaria
    /// </summary>
    /// <param name="rechazoPrevioAeatCodificado">Indica si hay rechazo según los códigos de la Agencia Tributaria</param>
    /// <param name="valorOmitido">Indica si el valor viene informado en la respuesta de la AEAT</param>
    /// <returns>Indica si hay rechazo con un tipo enumerado de nuestro sistema</returns>
    private EstadoRechazoPrevio MapToRechazoPrevio(Esquema.RechazoPrevioType rechazoPrevioAeatCodificado, Boolean valorOmitido)
    {
        if (!valorOmitido) return EstadoRechazoPrevio.SinRechazoPrevio;

        switch (rechazoPrevioAeatCodificado)
        {
            case Esquema.RechazoPrevioType.N:
                return EstadoRechazoPrevio.SinRechazoPrevio;
            case Esquema.RechazoPrevioType.S:
                return EstadoRechazoPrevio.ConRechazoPrevio;
            case Esquema.RechazoPrevioType.X:
                return EstadoRechazoPrevio.NoEstaRegistrado;
            default:
                return EstadoRechazoPrevio.SinRechazoPrevio;
        }
    }

    /// <summary>
    ///   Mapear el enumerado de sin registro previo de interfaz de la Agencia Tributaria a un valor true/false
    /// </summary>
    /// <param name="sinRegistroPrevioAeatCodificado">Indica si registro previo sin no usando los enumerados de la Agencia Tributaria</param>
    /// <param name="valorOmitido">Indica si el valor viene informado en la respuesta de la AEAT</param>
    /// <returns>Indica el valor con un booleano</returns>
    private Boolean MapToSinRegistroPrevio(Esquema.SinRegistroPrevioType sinRegistroPrevioAeatCodificado, Boolean valorOmitido)
    {
        // si es omitido siempre decimos true, sin registro previo
        if (!valorOmitido) return true;

        switch (sinRegistroPrevioAeatCodificado)
        {
            case Esquema.SinRegistroPrevioType.S:
                return true;
            case Esquema.SinRegistroPrevioType.N:
                return false;
            default:
                return true;
        }
    }

    /// <summary>
    ///   Mapear el enumerado de subsanaciones de interfaz de la Agencia Tributaria a un valor true/false
    /// </summary>
    /// <param name="subsanacionAeatCodificado">Indica si es una subsanación, pero no se usa aqui porque lo hemos aplicado nosotros directamente, si lo reconoce que registro previo da duplicado se supone que es subsanación</param>
    /// <param name="valorOmitido">Indica si el valor viene informado en la respuesta de la AEAT</param>
    /// <returns>Indica el valor con un booleano</returns>
    private Boolean MapToSubsanacion(Esquema.SubsanacionType subsanacionAeatCodificado, Boolean valorOmitido)
    {
        // si es omitido false, no es subsanación
        if (!valorOmitido) return false;

        switch (subsanacionAeatCodificado)
        {
            case Esquema.SubsanacionType.S:
                return true;
            case Esquema.SubsanacionType.N:
                return false;
            default:
                return false;
        }
    }
    #endregion

    /// <summary>
    ///   Extraer del mensaje de error de protocolo la información del SOAP Fault y generar la respuesta de error
    /// </summary>
    /// <param name="webRequest">Webrequest con la que se ha realizado el envío</param>
    /// <param name="respError">Mensaje de error que se ha recibido</param>
    /// <returns>TaxWebResponse con el error de envío</returns>
    private Result<TaxWebResponse> AEmitirSoapFault(TaxWebRequest webRequest, String respError)
    {
        // extraer la parte del SOAP Fault que viene en el mensaje de error del portal
        if (respError.Contains(PrefijoMainFault))
        {
            try
            {
                Int32 posError = respError.IndexOf(PrefijoMainFault) + PrefijoMainFault.Length;
                String parteRespError = respError.Substring(posError);
                Int32 separador = parteRespError.IndexOf(@":");
                if (separador > 0)
                {
                    // quedarse con la parte anterior al separador
                    parteRespError = parteRespError.Substring(0, separador);
                }

                return this.AEmitirFault(webRequest, parteRespError);
            }
            catch
            {
                return this.AEmitirGeneral(webRequest, respError);
            }
        }

        return this.AEmitirGeneral(webRequest, respError);
    }

    /// <summary>
    ///   Separar del mensaje del SOAP Fault el código de error y el texto del error, y generar la respuesta de error
    /// </summary>
    /// <param name="webRequest">Webrequest con la que se ha realizado el envío</param>
    /// <param name="respError">Mensaje del Fault que se ha recibido</param>
    /// <returns>TaxWebResponse con el error de envío</returns>
    private Result<TaxWebResponse> AEmitirFault(TaxWebRequest webRequest, String respError)
    {
        try
        {
            // informar el error de que se ha generado el SOAP Fault a cada línea del registro
            DateTime et = DateTime.Now;

            // tomar el valor del error del código o string
            String codigo = "Error_01";
            String mensaje = respError;
            String codigoError = String.Empty;

            // el código de error va delante del primer punto del mensaje
            if (mensaje != null && mensaje.Length > 13)
            {
                Int32 posPunto = mensaje.IndexOf('.');
                if (posPunto > 0)
                {
                    codigoError = mensaje.Substring(0, posPunto).Replace("[", "").Replace("]", "").Replace("\"", "").Replace(" ", "");
                    codigo = "Error_01" + codigoError;
                    mensaje = mensaje.Substring(posPunto + 1);
                }
            }

            mensaje = mensaje ?? "";
            if (codigoError == "Aviso")
            {
                mensaje += " (aviso)";
            }

            // este código se trata como error de comunicación
            if (codigoError == "Conexion")
            {
                return this.AEmitirElementNotFound(codigo + ": " + mensaje);
            }

            return this.AEmitir(webRequest, et, codigo, mensaje);
        }
        catch
        {
            return this.AEmitirGeneral(webRequest, respError);
        }
    }

    #region Métodos para generar errores estandard de intento de comunicación

    /// <summary>
    ///   Generar un resultado en formato error con un código de error por no encontrar el endpoint
    /// </summary>
    /// <param name="msgError">Mensaje de error dado por la excepción</param>
    /// <returns>Resultado con mensaje de error</returns>
    private Result<TaxWebResponse> AEmitirElementNotFound(String msgError)
    {
        return new ResultBuilder<TaxWebResponse>(new TaxWebResponse()
        {
            SegundosSiguienteEnvio = 60,
            EstadoGlobalEnvio = EstadoEnvio.SinEnvios,
            FueraDeMargen = false,
            RegistrosModificados = 0,
            ErroresComunicacion = true,
            ErroresComunicacionMsg = msgError
        });
    }

    /// <summary>
    ///   Generar un resultado en formato error con un código de error de fallo de seguridad del mensaje
    /// </summary>
    /// <param name="webRequest">Solicitud de envio web de la que se ha generado el error</param>
    /// <param name="ex">Excepción generada por el proceso</param>
    /// <returns>Resultado con mensaje de error</returns>
    private Result<TaxWebResponse> AEmitirMessageSecurity(TaxWebRequest webRequest, MessageSecurityException ex)
    {
        DateTime et = DateTime.Now;

        // tomar el valor del error del código o ninguno
        String codigo = "Error_01";
        String mensaje = "Error de comunicación con los servicios web de la Agencia tributaria, el error detallado es : " + ex.Message;

        return this.AEmitir(webRequest, et, codigo, mensaje);
    }

    /// <summary>
    ///   Generar un resultado en formato error con un código de error de fallo de comunicación HTTP/TimeOut/SOAP no conocido
    /// </summary>
    /// <param name="webRequest">Solicitud de envio web de la que se ha generado el error</param>
    /// <param name="msg">Mensaje de la excepción generada por el proceso</param>
    /// <returns>Resultado con mensaje de error</returns>
    private Result<TaxWebResponse> AEmitirGeneral(TaxWebRequest webRequest, String msg)
    {
        DateTime et = DateTime.Now;

        // tomar el valor del error del código o ninguno
        String codigo = "Error_01";
        String mensaje = msg ?? "";

        return this.AEmitir(webRequest, et, codigo, mensaje);
    }

    /// <summary>
    ///   Fabricante de mensajes tipo error, que se emiten cuando se detecta un error al enviar una factura
    /// </summary>
    /// <param name="webRequest">Petición de envío anterior</param>
    /// <param name="et">Fecha y hora del error</param>
    /// <param name="codRes">código del error</param>
    /// <param name="msgRes">Mensaje del error</param>
    /// <returns>Resultado con el mensaje añadido</returns>
    private Result<TaxWebResponse> AEmitir(TaxWebRequest webRequest, DateTime et, String codRes, String msgRes)
    {
        var res = new TaxWebResponse()
        {
            SegundosSiguienteEnvio = 60,
            EstadoGlobalEnvio = EstadoEnvio.Incorrecto,
            FueraDeMargen = false,
            RegistrosModificados = webRequest.TaxRegistryLines.Count,
            ErroresComunicacion = false,
            ErroresComunicacionMsg = ""
        };

        // informar el error a cada línea del registro
        foreach (var item in webRequest.TaxRegistryLines)
        {
            // estado estos registros
            item.Pending = false;
            item.CloudTrackingCode = "";
            item.CloudPresentationDate = et;
            item.CloudErrorCode = codRes;
            item.CloudErrorMessage = msgRes;
            item.ComputeClodstatus(EstadoEnvio.Incorrecto);
        }

        return new ResultBuilder<TaxWebResponse>(res);
    }

    #endregion

    /// <summary>
    ///   Generacion del hash de eventos y la firma del registro de alta de evento
    /// </summary>
    /// <param name="generationDateTime">DateTime de generación del evento de huella</param>
    /// <param name="eventInfo">Información de los eventos</param>
    /// <param name="taxSystemDTO">Diccionario con las interfaces de los repositorios necesarias para un envio</param>
    /// <returns>Registro del envío de alta de eventos</returns>
    public override Result<TaxEventRegistry?> RegistroAltaEvento(DateTimeOffset generationDateTime, TaxEventInfo eventInfo, TaxSystemDTO taxSystemDTO)
    {
        var sellerInfo = taxSystemDTO.SellerInfo;

        var certificado = sellerInfo.SigningCertificate;
        if (certificado is null)
        {
            return Resources.Error_SellerSinCertificado(taxSystemDTO.SellerInfo.SellerNIF).ToResult<TaxEventRegistry>();
        }

        // hay que firmar el xml de registro, tenemos que tomar los datos del certificado
        // Obtenemos la versión del VeriFactu
        VeriFactuVersionConfig? veriFactuVersionConfig = taxSystemDTO.SellerInfo.TaxRegionID.GetFiscalControlVersionID(true).FiscalControlVersion().VeriFactuVersionConfig;
        if (veriFactuVersionConfig is null)
        {
            return Message.NewInternalError("Falta la configuración de la versión de VeriFactu").ToResult<TaxEventRegistry>();
        }

        RegistroEvento registroEventos = global::VellaLio.Taxes.VeriFactu.RegistroEventos.RegistroEventos.Generate(generationDateTime, eventInfo, taxSystemDTO);

        // serializar el resultado del registro antes de firmar
        Result<XmlDocument> signatureResult = VerifactuFirma.Firmar(registroEventos, certificado, generationDateTime, veriFactuVersionConfig.SignaturePolicyHash, veriFactuVersionConfig.SignaturePolicyHashAlgorithm, veriFactuVersionConfig.SignaturePolicyIdentifier, veriFactuVersionConfig.SignaturePolicyURLQualifier);
        if (signatureResult.HasErrors)
        {
            return signatureResult.ToNoValueResult<TaxEventRegistry>();
        }

        var xmlDoc = signatureResult.Value;
        if (xmlDoc is null || xmlDoc.DocumentElement is null)
        {
            return new ResultBuilder<TaxEventRegistry>().Add(Resources.SinSignatureValue);
        }

        return new ResultBuilder<TaxEventRegistry>(new TaxEventRegistry()
        {
            ID = 0, // no tiene ID de Hacienda en Verifactu
            SellerNIF = sellerInfo.SellerNIF,
            OwnerID = taxSystemDTO.SoftwareInstallation.OwnerID,
            InstallationID = taxSystemDTO.SoftwareInstallation.InstallationIdentifier,
            TestMode = sellerInfo.TaxControlTestMode,
            EventType = eventInfo.EventType,
            DateTimeZone = generationDateTime.ToVeriFactuDatetimeStringISO8601(),
            XmlRegistry = xmlDoc,
            XmlZipRegistry = ZipUtils.ZipString(xmlDoc.OuterXml),
            Hash = registroEventos.Evento.HuellaEvento
        });
    }

    /// <summary>
    ///   El registro es un pseudo duplicado por TimeOut, esta operación comprueba que es correccción y cambia el status en el
    ///   caso de que sea cierto
    /// </summary>
    /// <param name="taxRegistryInicial">Instancia del registro incial que hay que corregir</param>
    /// <param name="taxSystemDTO">Diccionario</param>
    /// <returns>Resultado de que se ha podido aplicar o no</returns>
    public override Result CorrigePseudoDuplicado(TaxRegistry taxRegistryInicial, TaxSystemDTO taxSystemDTO)
    {
        if (taxRegistryInicial.CloudStatus == CloudStatus.StatusAcceptedDuplicadaTime)
        {
            // hay que consultar en hacienda por la huella del registro
            String hashEnHacienda = this.ConsultarHuellaFacturaCloud(taxRegistryInicial).ConfigureAwait(false).GetAwaiter().GetResult();

            if (hashEnHacienda != "" && hashEnHacienda == taxRegistryInicial.Hash)
            {
                // sí que está corregido, caso de pseudo corrección
                taxRegistryInicial.CloudStatus = CloudStatus.StatusCorrregido;
                taxRegistryInicial.CloudErrorCode = "";
                taxRegistryInicial.CloudErrorMessage = "";

                return Result.OK_static;
            }
        }

        // no está pendiente o no tiene éxito
        return Resources.Error_NoCorregible.ToResult();
    }

    /// <summary>
    ///   Convertir los registros en memoria a los que admite el WebService del VeriFactu 1.0.1
    /// </summary>
    /// <param name="RegistroTax">Lista de líneas de registro de envío </param>
    /// <returns>Registros de envío junto con la fecha y hora del sistema de envío</returns>
    private Esquema.RegistroFacturaType MapToRegistroFactura(TaxRegistry RegistroTax)
    {
        return ConvertirTaxRegistryARegistroFactura(RegistroTax);
    }

    /// <summary>
    ///   Mapeo del registro tax del motor al registro del servicio web
    /// </summary>
    /// <param name="r">Registro de la clase genérica</param>
    /// <returns>Registro de la clase de la dll</returns>
    private Esquema.RegistroFacturaType ConvertirTaxRegistryARegistroFactura(TaxRegistry r)
    {
        if (!r.IsCanceled)
        {
            // alta
            return new Esquema.RegistroFacturaType()
            {
                Item = XmlUtils.XmlDocumentZipToObject<Esquema.RegistroFacturacionAltaType>(r.XmlZipRegistry)
            };
        }
        else
        {
            // anulación
            return new Esquema.RegistroFacturaType()
            {
                Item = XmlUtils.XmlDocumentZipToObject<Esquema.RegistroFacturacionAnulacionType>(r.XmlZipRegistry)
            };
        }
    }
}
