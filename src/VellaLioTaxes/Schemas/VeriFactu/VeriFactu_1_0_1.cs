/*
 * Builds VeriFactu invoice registration records for a fiscal document and wraps them in a
 * TaxRegistry, with a private builder for cancellation records alongside. RegistroAlta and
 * AplicarCorreccion both go through RegistroAltaModificacion. It validates the inputs, runs the
 * document's tax calculation and fills a RegistroFacturacionAltaType using the small mapping
 * helpers for invoice type, buyer, breakdown lines, chaining and software system. It then computes
 * the record's hash and QR, and serializes it to XML, unsigned in VeriFactu mode and signed
 * otherwise. Without an initial registry a new TaxRegistry is returned; with one, that object is
 * updated in place. The passed InvoicingInfo can itself be changed along the way.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.Entities;
using VellaLio.Taxes.Entities.FinancialDocuments;
using VellaLio.Taxes.Entities.FinancialDocuments.Etiquetas;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Properties;
using VellaLio.Taxes.Schemas.VeriFactu_1_0_1;
using VellaLio.Taxes.VeriFactu;
using VellaLio.Taxes.VeriFactu.Firma;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Xml;

namespace VellaLio.Taxes.Schemas.VeriFactu
{
    public class VeriFactu_1_0_1
    {
        /// <summary>
        /// Every alta record built here is stamped with this single schema version value.
        /// </summary>
        private static VersionType GetVersionType()
        {
            return VersionType.Item10;
        }

        /// <summary>
        /// Sets the correction (Subsanacion) and prior-rejection (RechazoPrevio) flags from the
        /// cloud status, and always marks both as specified. RegistroAltaModificacion calls it when
        /// the mode is VeriFactu. A status not listed in the switch keeps the values already on the
        /// record, which start as N and N. For example, ErrorPredictableDataValidation gives S and
        /// X, ErrorErrorOtroType gives S and S, and AwaitingToSend gives N and N.
        /// </summary>
        private static void ApplyCloudStatusForInitial(RegistroFacturacionAltaType registroFacturacion, CloudStatus cloudStatus)
        {
            registroFacturacion.SubsanacionSpecified = true;
            registroFacturacion.RechazoPrevioSpecified = true;

            switch (cloudStatus)
            {
                case CloudStatus.AwaitingToSend:
                    registroFacturacion.Subsanacion = SubsanacionType.N;
                    registroFacturacion.RechazoPrevio = RechazoPrevioType.N;
                    break;
                case CloudStatus.ErrorDataTransfer:
                case CloudStatus.ErrorConnection:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    registroFacturacion.RechazoPrevio = RechazoPrevioType.N;
                    break;
                case CloudStatus.ErrorPredictableDataValidation:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    registroFacturacion.RechazoPrevio = RechazoPrevioType.X;
                    break;
                case CloudStatus.ErrorDataValidation:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    registroFacturacion.RechazoPrevio = RechazoPrevioType.N;
                    break;
                case CloudStatus.ErrorHuella:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    registroFacturacion.RechazoPrevio = RechazoPrevioType.N;
                    break;
                case CloudStatus.ErrorErrorOtroType:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    registroFacturacion.RechazoPrevio = RechazoPrevioType.S;
                    break;
            }
        }

        /// <summary>
        /// RegistroAltaModificacion calls this in NoVeriFactu mode. RechazoPrevio is always left
        /// unspecified, so it is omitted from the XML. AwaitingToSend also leaves Subsanacion
        /// unspecified, every listed error status sets Subsanacion to S, and an unlisted status
        /// keeps it specified with its prior value.
        /// </summary>
        private static void ApplyCloudStatusForCorrection(RegistroFacturacionAltaType registroFacturacion, CloudStatus cloudStatus)
        {
            registroFacturacion.SubsanacionSpecified = true;
            registroFacturacion.RechazoPrevioSpecified = false;

            switch (cloudStatus)
            {
                case CloudStatus.AwaitingToSend:
                    registroFacturacion.SubsanacionSpecified = false;
                    registroFacturacion.Subsanacion = SubsanacionType.N;
                    break;
                case CloudStatus.ErrorDataTransfer:
                case CloudStatus.ErrorConnection:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    break;
                case CloudStatus.ErrorPredictableDataValidation:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    break;
                case CloudStatus.ErrorDataValidation:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    break;
                case CloudStatus.ErrorHuella:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    break;
                case CloudStatus.ErrorErrorOtroType:
                    registroFacturacion.Subsanacion = SubsanacionType.S;
                    break;
            }
        }

        /// <summary>
        /// Maps the internal document type to the schema's invoice-type key. Complete and
        /// substitutive invoices both give F1, and any type not listed falls back to F2. A
        /// FacturaRectifDeFraSimplif with a buyer is re-typed before this call, so it yields R1
        /// instead of R5.
        /// </summary>
        private static ClaveTipoFacturaType GetClaveTipoFactura(FiscalDocumentTypeID fiscalDocumentType)
        {
            return fiscalDocumentType switch
            {
                FiscalDocumentTypeID.FacturaCompleta => ClaveTipoFacturaType.F1,
                FiscalDocumentTypeID.FacturaSimplificadaNoIdentificada => ClaveTipoFacturaType.F2,
                FiscalDocumentTypeID.InvoiceSubstitutive => ClaveTipoFacturaType.F1,
                FiscalDocumentTypeID.InvoiceRectifySustitutive => ClaveTipoFacturaType.F3,
                FiscalDocumentTypeID.CreditNote_RectificationByDifference => ClaveTipoFacturaType.R1,
                FiscalDocumentTypeID.CreditNote_RectificationByIncrease => ClaveTipoFacturaType.R2,
                FiscalDocumentTypeID.CreditNote_Bankruptcy => ClaveTipoFacturaType.R3,
                FiscalDocumentTypeID.CreditNote_QuotaWriteOff => ClaveTipoFacturaType.R4,
                FiscalDocumentTypeID.FacturaRectifDeFraSimplif => ClaveTipoFacturaType.R5,
                _ => ClaveTipoFacturaType.F2
            };
        }

        /// <summary>
        /// Used only for buyers whose document is not a Spanish fiscal-resident one. Any document
        /// type not listed falls back to the same code as CertificadoResidencia (Item06).
        /// </summary>
        private static PersonaFisicaJuridicaIDTypeType GetPersonaFisicaJuridicaIDTypeType(IdDocumentTypeID idDocType)
        {
            return idDocType switch
            {
                IdDocumentTypeID.VAT => PersonaFisicaJuridicaIDTypeType.Item02,
                IdDocumentTypeID.Passport => PersonaFisicaJuridicaIDTypeType.Item03,
                IdDocumentTypeID.DocumentoOficialPaisEmisor => PersonaFisicaJuridicaIDTypeType.Item05,
                IdDocumentTypeID.Visa => PersonaFisicaJuridicaIDTypeType.Item04,
                IdDocumentTypeID.DocumentoIdentificativoPaisResidencia => PersonaFisicaJuridicaIDTypeType.Item07,
                IdDocumentTypeID.CertificadoResidencia => PersonaFisicaJuridicaIDTypeType.Item06,
                _ => PersonaFisicaJuridicaIDTypeType.Item06
            };
        }

        /// <summary>
        /// The catch-all covers a null country, a null or empty code and any name that is not a
        /// CountryType2 member; each of these falls back to ES.
        /// </summary>
        private static CountryType2 GetCountryType2(Country country)
        {
            try
            {
                // Parses the two-letter code as an enum member name, case-sensitively. A purely
                // numeric string is accepted as an underlying value instead of throwing.
                return Enum.Parse<CountryType2>(country.Alpha2ISO);
            }
            catch
            {
                return CountryType2.ES;
            }
        }

        private static PersonaFisicaJuridicaType GetPersonaFisicaJuridica(BuyerInfo buyerInfo)
        {
            // The name always comes from GetFullName. Item holds the schema's choice between a
            // plain ID string and an IDOtroType.
            var result = new PersonaFisicaJuridicaType
            {
                NombreRazon = buyerInfo.GetFullName(),
            };

            if(buyerInfo.EsDocumentoResidenteFiscalEspanyol())
            {
                //Si es un documento de residente fiscal espaol se acepta como buyerInfo.DocumentID,
                //no necessitamos declarar otro tipo de documento
                result.Item = buyerInfo.DocumentID;
            }
            else
            {
                //En cualquier otro caso necessitamos indicar el buyerInfo.DocumentType y el pas
                result.Item = new IDOtroType
                {
                    ID = buyerInfo.DocumentID,
                    IDType = GetPersonaFisicaJuridicaIDTypeType(buyerInfo.DocumentTypeID),
                    CodigoPaisSpecified = true,
                    CodigoPais = GetCountryType2(buyerInfo.ResidenceCountry)
                };
            }

            return result;
        }

        /// <summary>
        /// Builds one breakdown line per tax item. Impuesto, ClaveRegimen, the tax base and the
        /// exemption or qualification Item are always set. Rate and quota depend on the operation
        /// type derived from the item's tax mode.
        /// </summary>
        private static DetalleType GetDetalle(TaxBreakdownItem taxBreakdownItem)
        {
            var result = new DetalleType()
            {
                Impuesto = GetImpuesto(taxBreakdownItem.TaxDefinitionID)
            };

            result.ImpuestoSpecified = true;
            result.ClaveRegimenSpecified = true;
            result.ClaveRegimen = GetIdOperacionesTrascendenciaTributariaType(taxBreakdownItem.TaxRegime);

            result.BaseImponibleOimporteNoSujeto = taxBreakdownItem.TaxBase.ToVeriFactuString2D();
            result.Item = GetCalificacioOOperacionExenta(taxBreakdownItem);

            // Example: a SujetaNoExenta item with base 100, rate 21 and fee 21 writes all three
            // values through ToVeriFactuString2D. A SujetaExenta item writes base 100 and zero for
            // both rate and quota. Any other type writes only the base.
            switch (taxBreakdownItem.TaxModeID.TipoOperacionIvaID())
            {
                // Pero es NO exenta
                case TipoOperacionIvaID.SujetaNoExenta:

                    result.BaseImponibleOimporteNoSujeto = taxBreakdownItem.TaxBase.ToVeriFactuString2D();
                    result.TipoImpositivo = taxBreakdownItem.TaxPercentage.ToVeriFactuString2D();
                    result.CuotaRepercutida = taxBreakdownItem.TaxFee.ToVeriFactuString2D();

                    // The equivalence surcharge rate and fee are written only when the item flags
                    // a surcharge; otherwise both stay absent from the line.
                    if (taxBreakdownItem.TaxSurcharge)
                    { 
                        result.TipoRecargoEquivalencia = taxBreakdownItem.SurchargePercentage.ToVeriFactuString2D();
                        result.CuotaRecargoEquivalencia = taxBreakdownItem.SurchargeFee.ToVeriFactuString2D();
                    }

                    break;

                // Pero es exenta
                case TipoOperacionIvaID.SujetaExenta:

                    result.BaseImponibleOimporteNoSujeto = taxBreakdownItem.TaxBase.ToVeriFactuString2D();

                    result.TipoImpositivo = decimal.Zero.ToVeriFactuString2D();
                    result.CuotaRepercutida = decimal.Zero.ToVeriFactuString2D();
                    break;

                default:
                    result.BaseImponibleOimporteNoSujeto = taxBreakdownItem.TaxBase.ToVeriFactuString2D();
                    break;
            }

            return result;
        }

        /// <summary>
        /// Only Spanish IVA, IPSI and IGIC get their own codes. Every other definition, explicit or
        /// falling to the default arm, becomes Item05.
        /// </summary>
        private static ImpuestoType GetImpuesto(TaxDefinitionID taxDefinitionID)
        {
            // Como no sabemos exactamente el funcionamiento interno de AEAT con el IGIC y el resto de impuestos no español
            // no podemos dar lo valores convenientes, así que pondremos por defecto un valor IVA
            return taxDefinitionID switch
            {
                TaxDefinitionID.ES_IVA => ImpuestoType.Item01,
                TaxDefinitionID.CEME_IPSI => ImpuestoType.Item02,
                TaxDefinitionID.CANARIAS_IGIC => ImpuestoType.Item03,
                TaxDefinitionID.EXENTO_RETENCIONES => ImpuestoType.Item05,
                TaxDefinitionID.OTROS => ImpuestoType.Item05,
                TaxDefinitionID.ANDORRA_IGI => ImpuestoType.Item05,
                _ => ImpuestoType.Item05,
            };
        }

        /// <summary>
        /// Maps the VAT regime to the special-regime key. The modified variants get distinct codes
        /// (Item11, Item14, Item15, Item19). Vehicle sales, intra-community, no-tax and exemption
        /// regimes, and any unlisted value, all collapse to Item01.
        /// </summary>
        private static IdOperacionesTrascendenciaTributariaType GetIdOperacionesTrascendenciaTributariaType(RegimenIvaID regimenIvaId)
        {
            return regimenIvaId switch
            {
                RegimenIvaID.GENERAL_01_ByDefect => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.Export_02_BaseImponible_ByDefect => IdOperacionesTrascendenciaTributariaType.Item02,
                RegimenIvaID.Export_03_BaseImponible_ByDefect => IdOperacionesTrascendenciaTributariaType.Item03,
                RegimenIvaID.IVA33Bisde_04_BaseImponible_ByDefect => IdOperacionesTrascendenciaTributariaType.Item04,
                RegimenIvaID.IGIC_05_BaseImponible_ByDefect => IdOperacionesTrascendenciaTributariaType.Item05,
                RegimenIvaID.MixtoCuotaIvaBaseImponible_06 => IdOperacionesTrascendenciaTributariaType.Item06,
                RegimenIvaID.Inversors_07 => IdOperacionesTrascendenciaTributariaType.Item07,
                RegimenIvaID.Criterio_de_Caja_08 => IdOperacionesTrascendenciaTributariaType.Item08,
                RegimenIvaID.Liquidacion_Intereses_09 => IdOperacionesTrascendenciaTributariaType.Item09,
                RegimenIvaID.IRPFBaseImponible_10 => IdOperacionesTrascendenciaTributariaType.Item10,
                RegimenIvaID.GENERAL_01_Modificacio => IdOperacionesTrascendenciaTributariaType.Item11,
                RegimenIvaID.IVA33Bis_04_Modificacio => IdOperacionesTrascendenciaTributariaType.Item14,
                RegimenIvaID.IGIC_05_Modificacio => IdOperacionesTrascendenciaTributariaType.Item15,
                RegimenIvaID.IRPF_10_Modificacio => IdOperacionesTrascendenciaTributariaType.Item19,
                RegimenIvaID.OPERACIONES_SEGUROS => IdOperacionesTrascendenciaTributariaType.Item17,
                RegimenIvaID.Recargo_Equivalencia_Venta_A_Comerciante_Minorista => IdOperacionesTrascendenciaTributariaType.Item18,
                RegimenIvaID.Operacion_Inter_Dual_Agricultura_Ganageria_Pesca => IdOperacionesTrascendenciaTributariaType.Item20,

                RegimenIvaID.Venta_Bienes_Vehiculos_195_SouLoteDeVehiculos => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.Venta_Bienes_Recambios_Vehiculos_195_SoiLoteDeRecambios => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.Venta_Bienes_Vehiculos_195_Modificada => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.Venta_Bienes_Recambios_Vehiculos_195_Modificada => IdOperacionesTrascendenciaTributariaType.Item01,

                RegimenIvaID.SIN_IMPUESTOS => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.Liquid_Operacion_Intracomunitaria => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.Liquid_Interior_Operacion_Intracomunitaria_Triangular => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.Liquid_Sujeta_Sin_Ingreso => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.Liquid_Resto_No_Sujeta_Sin_Ingreso => IdOperacionesTrascendenciaTributariaType.Item01,

                RegimenIvaID.REGIMEN_EXENCION_POR_DEFECTO => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.IGIC_04_BaseImponible_CuotaReducida => IdOperacionesTrascendenciaTributariaType.Item01,

                _ => IdOperacionesTrascendenciaTributariaType.Item01
            };
        }

        /// <summary>
        /// Returns either a CalificacionOperacionType or an OperacionExentaType, typed as object
        /// because the Detalle's Item field takes either. ART23_24 and ART25–27 both give E4, and
        /// three non-subject modes share N1. An unknown mode is treated as subject and not exempt
        /// (S1).
        /// </summary>
        private static object GetCalificacioOOperacionExenta(TaxBreakdownItem item)
        {
            switch (item.TaxModeID)
            {
                // No es exenta
                case ModoOperacionIvaID.SIN_EXENCION:
                    return CalificacionOperacionType.S1;

                // Pero es exenta
                case ModoOperacionIvaID.EXENCION_POR_ARTICULO_ART20:
                    return OperacionExentaType.E1;
                case ModoOperacionIvaID.EXENCION_POR_ARTICULO_ART21:
                    return OperacionExentaType.E2;
                case ModoOperacionIvaID.EXENCION_POR_ARTICULO_ART22:
                    return OperacionExentaType.E3;
                case ModoOperacionIvaID.EXENCION_POR_ARTICULO_ART23_24:
                    return OperacionExentaType.E4;
                case ModoOperacionIvaID.EXENCION_POR_ARTICULO_OTROS_ART_25_a_ART_27:
                    return OperacionExentaType.E4;
                case ModoOperacionIvaID.EXENCION_POR_ARTICULO_ART_7_14_DEL_REGLAMENTO:
                    return OperacionExentaType.E5;
                case ModoOperacionIvaID.EXENTA_POR_ART_9_OTROS:
                    return OperacionExentaType.E6;

                // No es exenta
                case ModoOperacionIvaID.INVERSION_SUJETO_PASIVO_TAI:
                    return CalificacionOperacionType.S2;

                // Pero es exenta
                case ModoOperacionIvaID.NOSUJETO_DIRECTO_DERECHO_ART9:
                    return CalificacionOperacionType.N1;
                case ModoOperacionIvaID.NOSUJETO_POR_REGLAS_DE_LOCALIZACION:
                    return CalificacionOperacionType.N2;
                case ModoOperacionIvaID.NO_SUJECIONES_ART_15:
                    return CalificacionOperacionType.N1;
                case ModoOperacionIvaID.SENCILLO_NO_SUJETOS_ART7:
                    return CalificacionOperacionType.N1;

                // No es exenta por defecto
                default:
                    return CalificacionOperacionType.S1;
            }
        }

        /// <summary>
        /// Identifies a referenced invoice by the current seller's NIF, the document's
        /// series-number string and its issue date. The issuer is therefore always the seller and
        /// never the referenced document's own issuer.
        /// </summary>
        private static IDFacturaARType GetIDFacturaARType(DocumentReference doc, string sellerNIF)
        {
            return new IDFacturaARType
            {
                IDEmisorFactura = sellerNIF,
                NumSerieFactura = doc.InvoiceNumberSeries.UnitaryString,
                FechaExpedicionFactura = doc.IssueDate.ToVeriFactuString()
            };
        }

        /// <summary>
        /// Sums base, fee and surcharge over the referenced documents; an empty list yields three
        /// zeros. Example: bases 100 and 50 with fees 21 and 10.5 give (150, 31.5, the sum of
        /// surcharges). Decimal addition throws OverflowException rather than wrapping.
        /// </summary>
        private static (decimal baseImponible, decimal cuotaTotal, decimal cuotaTotalRecargo) GetSummaryVectorValues(List<DocumentReference> docs)
        {
            decimal baseImponible = 0, cuotaTotal = 0, cuotaTotalRecargo = 0;

            foreach (var doc in docs)
            {
                baseImponible += doc.TaxBase;
                cuotaTotal += doc.TaxFee;
                cuotaTotalRecargo += doc.TaxSurcharge;
            }

            return (baseImponible, cuotaTotal, cuotaTotalRecargo);
        }

        /// <summary>
        /// Without chaining info the record is flagged as the first in its chain. Otherwise it
        /// points back to the previous record by seller NIF, stored series-number string, issue
        /// date and that record's hash.
        /// </summary>
        private static RegistroFacturacionAltaTypeEncadenamiento GetEncadenamiento(InvoicingInfo invoice, string sellerNIF)
        {
            var result = new RegistroFacturacionAltaTypeEncadenamiento();

            if (invoice.ChainingInfo == null)
            {
                result.Item = PrimerRegistroCadenaType.S;
            }
            else
            {
                result.Item = new EncadenamientoFacturaAnteriorType
                {
                    IDEmisorFactura = sellerNIF,
                    NumSerieFactura = invoice.ChainingInfo.PreviousDocSeriesNumber,
                    FechaExpedicionFactura = invoice.ChainingInfo.PreviousDocIssueDate.ToVeriFactuString(),
                    Huella = invoice.ChainingInfo.PreviousDocHash
                };
            }

            return result;
        }

        /// <summary>
        /// Same shape as GetEncadenamiento, but the previous series-number string is rebuilt from
        /// the separate series and number fields using the invoice-number rules. The factory
        /// result's Value is read directly.
        /// </summary>
        private static RegistroFacturacionAnulacionTypeEncadenamiento GetEncadenamientoAnulacion(InvoicingInfo invoice, InvoiceNumberRules invoiceNumberRules, string sellerNIF)
        {
            var result = new RegistroFacturacionAnulacionTypeEncadenamiento();

            if (invoice.ChainingInfo == null)
            {
                result.Item = PrimerRegistroCadenaType.S;
            }
            else
            {
                var ci = invoice.ChainingInfo;
                var lastInvoiceNumber = InvoiceNumber.Factory(ci.PreviousDocSeries, ci.PreviousDocNumber, invoiceNumberRules).Value;

                result.Item = new EncadenamientoFacturaAnteriorType
                {
                    IDEmisorFactura = sellerNIF,
                    NumSerieFactura = lastInvoiceNumber.UnitaryString,
                    FechaExpedicionFactura = ci.PreviousDocIssueDate.ToVeriFactuString(),
                    Huella = ci.PreviousDocHash
                };
            }

            return result;
        }

        /// <summary>
        /// Fills the software-system block entirely from the DTO: manufacturer name and NIF,
        /// software name, version and ID, the two usage-capability flags, and the installation
        /// number with its multiple-sellers flag.
        /// </summary>
        private static SistemaInformaticoType GetSistemaInformatico(TaxSystemDTO taxSystemDTO)
        {
            return new SistemaInformaticoType
            {
                NombreRazon = taxSystemDTO.SoftwareManufacturer.Name,
                Item = taxSystemDTO.SoftwareManufacturer.NIF,

                NombreSistemaInformatico = taxSystemDTO.SoftwareInfo.SoftwareName,
                Version = taxSystemDTO.SoftwareInfo.Version,
                IdSistemaInformatico = taxSystemDTO.SoftwareInfo.VeriFactuID,

                TipoUsoPosibleSoloVerifactu = GetSiNoType(taxSystemDTO.SoftwareInfo.VerifactuModeOnly),
                TipoUsoPosibleMultiOT = GetSiNoType(taxSystemDTO.SoftwareInfo.VerifactuAllowMultipleSellers),

                NumeroInstalacion = taxSystemDTO.SoftwareInstallation.InstallationIdentifier,
                IndicadorMultiplesOT = GetSiNoType(taxSystemDTO.SoftwareInstallation.InstallationHasMultipleSellers)
            };
        }

        /// <summary>
        /// true maps to S and false to N.
        /// </summary>
        private static SiNoType GetSiNoType(bool value)
        {
            return value ? SiNoType.S : SiNoType.N;
        }

        /// <summary>
        /// Obtiene el tipo de firma de huella
        /// </summary>
        /// <param name="value"></param>
        /// <returns></returns>
        private static TipoHuellaType GetTipoHuella(VeriFactuTipoHuella value)
        {
            // Every input, known or not, maps to the same code as Item01_SHA256.
            return value switch
            {
                VeriFactuTipoHuella.Item01_SHA256 => TipoHuellaType.Item01,
                _ => TipoHuellaType.Item01,
            };
        }

        /// <summary>
        /// Genera un objeto de alta de registro en formato VeriFactu a partir de una factura.
        /// </summary>
        /// <param name="fiscalDocument">Documento que contiene la información de la factura.</param>
        /// <param name="taxSystemDTO">Información del sistema tributario y del remitente.</param>
        /// <returns>Un resultado que incluye el registro fiscal generado.</returns>
        public static Result<TaxRegistry> RegistroAlta(
            FiscalDocument fiscalDocument, 
            TaxSystemDTO taxSystemDTO)
        {
            // With no initial registry, RegistroAltaModificacion builds and returns a fresh
            // TaxRegistry.
            return RegistroAltaModificacion(
                fiscalDocument: fiscalDocument,
                taxSystemDTO: taxSystemDTO,
                taxRegistryInicial: null);
        }

        /// <summary>
        /// Rebuilds the alta record for an existing registry and returns the outcome as a
        /// non-generic Result. The new XML, hash and QR end up on taxRegistryInicial itself.
        /// </summary>
        public static Result AplicarCorreccion(
            TaxRegistry taxRegistryInicial,
            FiscalDocument fiscalDocument,
            TaxSystemDTO taxSystemDTO)
        {
            return RegistroAltaModificacion(
                fiscalDocument: fiscalDocument, 
                taxSystemDTO: taxSystemDTO, 
                taxRegistryInicial: taxRegistryInicial);
        }

        /// <summary>
        /// Validation comes in stages. The null and configuration checks run first, then Calculate,
        /// and only then the breakdown and series checks, so those two see the document after
        /// calculation. All input failures return the same Error_DocFiscalSinInfo message.
        /// </summary>
        protected static Result<TaxRegistry> RegistroAltaModificacion(
            FiscalDocument fiscalDocument,
            TaxSystemDTO taxSystemDTO,
            TaxRegistry? taxRegistryInicial)
        {
            if (fiscalDocument == null || fiscalDocument.InvoicingInformation == null || taxSystemDTO == null)
            {
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            }

            // The signing certificate is required even in VeriFactu mode, although only the
            // NoVeriFactu branch below uses it.
            if (fiscalDocument.FiscalControlConfig == null || fiscalDocument.FiscalControlConfig.VeriFactuVersionConfig == null
                || taxSystemDTO.SellerInfo.SigningCertificate == null)
            {
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            }

            InvoicingInfo invoiceInfo = fiscalDocument.InvoicingInformation;
            SellerInfo sellerInfo = taxSystemDTO.SellerInfo;
            SoftwareInstallation softwareInstallation = taxSystemDTO.SoftwareInstallation;

            // Changes the caller's invoice info. A rectification of a simplified invoice that has
            // a buyer becomes a rectification by difference, so it later maps to R1 and is checked
            // for a recipient like other identified types.
            if (invoiceInfo.FiscalDocumentTypeID == FiscalDocumentTypeID.FacturaRectifDeFraSimplif
                && invoiceInfo.BuyerInfo != null)
            {
                invoiceInfo.FiscalDocumentTypeID = FiscalDocumentTypeID.CreditNote_RectificationByDifference;
            }

            // Calculation errors are passed back unchanged as a no-value result, and nothing
            // further is built.
            Result calcResult = fiscalDocument.Calculate(taxSystemDTO);
            if (calcResult.HasErrors)
            {
                return calcResult.ToNoValueResult<TaxRegistry>();
            }

            if (fiscalDocument.ReadOnlyBreakdown == null || fiscalDocument.ReadOnlyBreakdown.Count == 0)
            {
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            }

            if (invoiceInfo.InvoiceNumberSeries == null)
            {
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            }

            // The owner defaults to the installation's owner; a correction keeps the one already
            // stored.
            string ownerId = softwareInstallation.OwnerID;
            if (taxRegistryInicial != null)
            {
                // No pot variar l'emissor del registre
                ownerId = taxRegistryInicial.OwnerID;
            }

            // Any sending mode other than NoVeriFactu counts as VeriFactu. The mode chooses the
            // flag helper and whether the XML is signed, and it is also passed to the QR
            // calculation.
            var mode = VeriFactuModo.VeriFactu;
            if (sellerInfo.TaxSendingMode == TaxSendingMode.NoVeriFactu)
            {
                mode = VeriFactuModo.NoVeriFactu;
            }

            // Coupon, macro-data, simplified art. 72/73 and no-recipient art. 61d are all N and
            // explicitly specified, while third-party issuance is omitted. RechazoPrevio and
            // Subsanacion start as N and may be overwritten just below.
            var registroFacturacion = new RegistroFacturacionAltaType
            {
                IDFactura = new IDFacturaExpedidaType(),

                IDVersion = GetVersionType(),
                Cupon = CuponType.N,
                CuponSpecified = true,
                Macrodato = MacrodatoType.N,
                MacrodatoSpecified = true,

                EmitidaPorTerceroODestinatarioSpecified = false,

                RechazoPrevio = RechazoPrevioType.N,
                RechazoPrevioSpecified = true,

                Subsanacion = SubsanacionType.N,
                SubsanacionSpecified = true,

                FacturaSimplificadaArt7273 = SimplificadaCualificadaType.N,
                FacturaSimplificadaArt7273Specified = true,

                FacturaSinIdentifDestinatarioArt61d = CompletaSinDestinatarioType.N,
                FacturaSinIdentifDestinatarioArt61dSpecified = true,
            };

            // A correction reuses the status stored on the existing registry. A new record starts
            // from the seller's initial status, and that same status is saved in the new
            // TaxRegistry.
            CloudStatus cloudStatus = sellerInfo.InitialCloudStatus();
            if (taxRegistryInicial != null)
            {
                cloudStatus = taxRegistryInicial.CloudStatus;
            }
            // The choice of helper depends only on the mode, not on whether a registry is being
            // corrected.
            if (mode == VeriFactuModo.VeriFactu)
            {
                ApplyCloudStatusForInitial(registroFacturacion, cloudStatus);
            }
            else
            {
                ApplyCloudStatusForCorrection(registroFacturacion, cloudStatus);
            }

            // The type is read after the possible re-typing above. Identified simplified invoices
            // also set the art. 72/73 flag to S.
            registroFacturacion.TipoFactura = GetClaveTipoFactura(invoiceInfo.FiscalDocumentTypeID);
            if (invoiceInfo.FiscalDocumentTypeID.EsFraSimplificadaIdentificada())
            {
                registroFacturacion.FacturaSimplificadaArt7273 = SimplificadaCualificadaType.S;
            }

            if (invoiceInfo.FiscalDocumentTypeID.EsFraIdentificada() && invoiceInfo.BuyerInfo != null)
            {
                if (invoiceInfo.BuyerInfo.ResidenceCountry.Alpha2ISO == "ЀԀЀԀ")
                {
                    //No se ha indicado el país de residencia
                    invoiceInfo.BuyerInfo.ResidenceCountry = Country_Set.RS;
                }

                // A single recipient is written. Its residence country may just have been
                // replaced, and that change also lands on the caller's BuyerInfo.
                registroFacturacion.Destinatarios = new PersonaFisicaJuridicaType[] { GetPersonaFisicaJuridica(invoiceInfo.BuyerInfo) };
            }

            // The generation timestamp carries its offset. The hash input below formats the same
            // value in the same way, so the record and the hash agree.
            registroFacturacion.FechaHoraHusoGenRegistro = invoiceInfo.CreationDateTime.ToVeriFactuDatetimeStringISO8601();

            // An operation date is written only when it is set and falls on a different calendar
            // day from creation. Example: created on the 10th and operated on the 8th writes the
            // 8th; the same day omits the field.
            if (invoiceInfo.OperationDateTime != default && invoiceInfo.OperationDateTime.Date != invoiceInfo.CreationDateTime.Date)
            {
                registroFacturacion.FechaOperacion = invoiceInfo.OperationDateTime.Date.ToFechaVeriFactuString();
            }

            // The issuer NIF and series-number string set here are read back from the record for
            // the hash and the QR.
            registroFacturacion.IDFactura.IDEmisorFactura = sellerInfo.SellerNIF;
            registroFacturacion.NombreRazonEmisor = sellerInfo.GetFullName();
            registroFacturacion.IDFactura.NumSerieFactura = invoiceInfo.InvoiceNumberSeries.UnitaryString;
            registroFacturacion.IDFactura.FechaExpedicionFactura = invoiceInfo.CreationDate.ToVeriFactuString();

            if (invoiceInfo.FiscalDocumentTypeID.EsRectificativa() && invoiceInfo.RectifiedInvoices != null)
            {
                registroFacturacion.TipoRectificativaSpecified = true;
                registroFacturacion.TipoRectificativa = ClaveTipoRectificativaType.I; //Por diferencias

                registroFacturacion.FacturasRectificadas =
                    invoiceInfo.RectifiedInvoices.Select(doc => GetIDFacturaARType(doc, sellerInfo.SellerNIF)).ToArray();
            }

            // Substituted invoices are listed only for substitutive types with a non-null list;
            // each reference uses the seller's NIF.
            if (invoiceInfo.FiscalDocumentTypeID.EsSustitutiva() && invoiceInfo.SubstitutedInvoices != null)
            {
                registroFacturacion.FacturasSustituidas =
                    invoiceInfo.SubstitutedInvoices.Select(doc => GetIDFacturaARType(doc, sellerInfo.SellerNIF)).ToArray();
            }

            // One Detalle per breakdown item, in breakdown order.
            registroFacturacion.Desglose = fiscalDocument.ReadOnlyBreakdown.Select(GetDetalle).ToArray();

            registroFacturacion.DescripcionOperacion = invoiceInfo.OperationDescription;

            // Total quota adds main-tax and surcharge fees, e.g. 21.00 + 5.20 gives 26.20.
            // ImporteTotal uses NetTotal, which is also the amount passed to the QR.
            registroFacturacion.CuotaTotal = (fiscalDocument.FeeTotalMainTax + fiscalDocument.FeeTotalSurchargeTax).ToVeriFactuString2D();

            registroFacturacion.ImporteTotal = fiscalDocument.NetTotal.ToVeriFactuString2D();
            
            registroFacturacion.Encadenamiento = GetEncadenamiento(invoiceInfo, sellerInfo.SellerNIF);

            registroFacturacion.SistemaInformatico = GetSistemaInformatico(taxSystemDTO);

            registroFacturacion.TipoHuella = GetTipoHuella(fiscalDocument.FiscalControlConfig.VeriFactuVersionConfig.TipoHuella);

            // The hash fields are copied from the record, or formatted identically, so the hash
            // covers exactly what is serialized. The type uses the enum member name, e.g. "F1".
            // Huella is null for the first record in a chain.
            var hashAlta = new VeriFactuHashAlta
            {
                IDEmisorFactura = registroFacturacion.IDFactura.IDEmisorFactura,
                NumSerieFactura = registroFacturacion.IDFactura.NumSerieFactura,
                FechaExpedicionFactura = invoiceInfo.CreationDate.ToVeriFactuString(),
                TipoFactura = registroFacturacion.TipoFactura.ToString(),
                CuotaTotal = registroFacturacion.CuotaTotal,
                ImporteTotal = registroFacturacion.ImporteTotal,
                Huella = invoiceInfo.ChainingInfo?.PreviousDocHash,
                FechaHoraHusoGenRegistro = invoiceInfo.CreationDateTime.ToVeriFactuDatetimeStringISO8601(),
            };

            // The hash is set before serialization and signing, so the XML produced below contains
            // it.
            registroFacturacion.Huella = hashAlta.CalcularHash();

            // Built from the same NIF, series-number, creation date and net total as the record.
            // Only its Value is read, when the registry's QR field is filled.
            Result<string> qrResult = VeriFactuQR.Calculate(fiscalDocument.FiscalControlConfig.VeriFactuVersionConfig, mode, sellerInfo.TaxControlTestMode, registroFacturacion.IDFactura.IDEmisorFactura, registroFacturacion.IDFactura.NumSerieFactura, invoiceInfo.CreationDate, fiscalDocument.NetTotal);

            XmlDocument xmlRegistry;
            // VeriFactu mode serializes the record unsigned. NoVeriFactu signs it with the
            // seller's certificate, the creation time and the policy settings from the VeriFactu
            // config. A failure in either branch returns its errors and no registry.
            if (mode == VeriFactuModo.VeriFactu)
            {
                Result<XmlDocument> resultXml = XmlUtils.ObjectToXmlDocument(registroFacturacion);
                if (resultXml.HasErrors)
                {
                    return resultXml.ToNoValueResult<TaxRegistry>();
                }
                xmlRegistry = resultXml.Value;
            }
            else
            {
                Result<XmlDocument> resultXml = VerifactuFirma.Firmar(registroFacturacion,
                    sellerInfo.SigningCertificate, invoiceInfo.CreationDateTime,
                    fiscalDocument.FiscalControlConfig.VeriFactuVersionConfig.SignaturePolicyHash,
                    fiscalDocument.FiscalControlConfig.VeriFactuVersionConfig.SignaturePolicyHashAlgorithm,
                    fiscalDocument.FiscalControlConfig.VeriFactuVersionConfig.SignaturePolicyIdentifier,
                    fiscalDocument.FiscalControlConfig.VeriFactuVersionConfig.SignaturePolicyURLQualifier);

                if (resultXml.HasErrors)
                {
                    return resultXml.ToNoValueResult<TaxRegistry>();
                }
                xmlRegistry = resultXml.Value;
            }

            // A correction updates the existing registry in place. It is marked pending and
            // unsynced, gets the new XML, zipped XML, hash and QR, and its identifiers are
            // cleared. OwnerID, CloudStatus and the chaining fields keep their stored values.
            if (taxRegistryInicial != null)
            {
                // Distint d'un nou alta
                taxRegistryInicial.Pending = true;
                taxRegistryInicial.ExternalSync = false;
                taxRegistryInicial.XmlRegistry = xmlRegistry;
                taxRegistryInicial.XmlZipRegistry = ZipUtils.ZipString(xmlRegistry.OuterXml);
                taxRegistryInicial.Hash = registroFacturacion.Huella;
                taxRegistryInicial.QR = qrResult.Value;
                taxRegistryInicial.DocumentIdentifier = "";
                taxRegistryInicial.DocumentIdentifierSub1 = "";
                taxRegistryInicial.DocumentIdentifierSub2 = "";

                // The caller receives RegistroNeutro(null), not the updated registry; the changes
                // can be seen through the object that was passed in.
                return new ResultBuilder<TaxRegistry>(TaxRegistry.RegistroNeutro(null));
            }

            // A new registry has ID 0, Pending taken from the seller, and empty-string or zero
            // defaults when there is no chaining info. The offset is stored in whole hours, so
            // +05:30 is saved as 5. Cuota is NetTotal minus GrossTotal, e.g. 121 − 100 gives 21.
            TaxRegistry result = new TaxRegistry()
            {
                ID = 0,
                Pending = sellerInfo.InitialPending(),
                SellerNIF = sellerInfo.SellerNIF,
                OwnerID = ownerId,
                InstallationID = softwareInstallation.InstallationIdentifier,
                FiscalControlVersionID = taxSystemDTO.TaxEngine.FiscalControlVersion.ID,
                TestMode = sellerInfo.TaxControlTestMode,
                TaxSendingMode = sellerInfo.TaxSendingMode,
                RequirementCode = null,
                IsCanceled = false,
                DelayedSend = false,
                ExternalSync = false,
                InvoiceSeriesNumber = invoiceInfo.InvoiceNumberSeries?.UnitaryString ?? "",
                InvoiceSeries = invoiceInfo.InvoiceSeries,
                InvoiceNumber = invoiceInfo.InvoiceNumber,
                GenerationDateTime = invoiceInfo.CreationDateTime.DateTime,
                GenerationOffsetHours = invoiceInfo.CreationDateTime.Offset.Hours,
                XmlRegistry = xmlRegistry,
                XmlZipRegistry = ZipUtils.ZipString(xmlRegistry.OuterXml),
                Hash = registroFacturacion.Huella,
                QR = qrResult.Value,
                DocumentIdentifier = "",
                DocumentIdentifierSub1 = "",
                DocumentIdentifierSub2 = "",
                CloudStatus = cloudStatus,
                PreviousDocSeriesNumber = invoiceInfo.ChainingInfo?.PreviousDocSeriesNumber ?? "",
                PreviousDocSeries = invoiceInfo.ChainingInfo?.PreviousDocSeries ?? "",
                PreviousDocNumber = invoiceInfo.ChainingInfo?.PreviousDocNumber ?? 0,
                PreviousDocIssueDate = invoiceInfo.ChainingInfo?.PreviousDocIssueDate,
                PreviousDocHash = invoiceInfo.ChainingInfo?.PreviousDocHash ?? "",
                Corrections = null,
                Extension = null,
                FCR = taxSystemDTO.FCR,
                Importe = fiscalDocument.NetTotal,
                Cuota = fiscalDocument.NetTotal - fiscalDocument.GrossTotal
            };

            return new ResultBuilder<TaxRegistry>(result);
        }

        /// <summary>
        /// Builds a cancellation record for the document. It is not wrapped in a TaxRegistry,
        /// hashed or serialized here. The cancelled invoice is identified by the same seller NIF,
        /// series-number string and creation date as the alta record for that document.
        /// </summary>
        private static Result<RegistroFacturacionAnulacionType> GetRegistroFacturacionAnulacion(
            FiscalDocument fiscalDocument,
            TaxSystemDTO? taxSystemDTO)
        {
            if (fiscalDocument == null || fiscalDocument.InvoicingInformation == null
                || taxSystemDTO == null)
            {
                return Resources.Error_DocFiscalSinInfo.ToResult<RegistroFacturacionAnulacionType>();
            }

            InvoicingInfo invoiceInfo = fiscalDocument.InvoicingInformation;
            SellerInfo sellerInfo = taxSystemDTO.SellerInfo;
            SoftwareInstallation softwareInstallation = taxSystemDTO.SoftwareInstallation;

            var registroFacturacionAnulacion = new RegistroFacturacionAnulacionType()
            {
                IDFactura = new IDFacturaExpedidaBajaType()
            };

            var seriesNumber = fiscalDocument.InvoicingInformation.InvoiceNumberSeries.UnitaryString;

            var idFactura = new IDFacturaExpedidaBajaType();
            idFactura.FechaExpedicionFacturaAnulada = fiscalDocument.InvoicingInformation.CreationDate.ToVeriFactuString();
            idFactura.IDEmisorFacturaAnulada = sellerInfo.SellerNIF;
            idFactura.NumSerieFacturaAnulada = seriesNumber;
            registroFacturacionAnulacion.IDFactura = idFactura;

            // SinRegistroPrevio, RechazoPrevio and GeneradoPor get values but are marked
            // unspecified, so the serializer omits them.
            registroFacturacionAnulacion.SinRegistroPrevioSpecified = false;
            registroFacturacionAnulacion.SinRegistroPrevio = SinRegistroPrevioType.N;
            registroFacturacionAnulacion.RechazoPrevioSpecified = false;
            registroFacturacionAnulacion.RechazoPrevio = RechazoPrevioAnulacionType.N;

            registroFacturacionAnulacion.GeneradoPorSpecified = false;
            registroFacturacionAnulacion.GeneradoPor = GeneradoPorType.E;

            registroFacturacionAnulacion.SistemaInformatico = GetSistemaInformatico(taxSystemDTO);

            // The fingerprint type is fixed here rather than read from the VeriFactu config as the
            // alta path does.
            registroFacturacionAnulacion.TipoHuella = TipoHuellaType.Item01;

            // Chaining rebuilds the previous invoice number with the document's invoice-number
            // rules.
            RegistroFacturacionAnulacionTypeEncadenamiento encadenamiento =
                GetEncadenamientoAnulacion(invoiceInfo, fiscalDocument.FiscalControlConfig.InvoiceNumberRules, sellerInfo.SellerNIF);

            registroFacturacionAnulacion.Encadenamiento = encadenamiento;

            // Uses the same ISO 8601 timestamp formatting as the alta record.
            registroFacturacionAnulacion.FechaHoraHusoGenRegistro = invoiceInfo.CreationDateTime.ToVeriFactuDatetimeStringISO8601();

            return new ResultBuilder<RegistroFacturacionAnulacionType>(registroFacturacionAnulacion);
        }
    }
}
