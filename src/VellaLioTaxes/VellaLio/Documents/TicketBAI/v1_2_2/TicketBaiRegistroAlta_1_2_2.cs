/*
 * Turns a FiscalDocument into TicketBAI XML records. RegistroAlta validates its inputs, runs
 * Calculate and builds the native TicketBai object through ObjetoNativoTicketBai. It then passes
 * that object to TicketBaiFirma.Firmar, reads the SignatureValue from the returned XML and packs
 * the hash, identifier code, QR and zipped XML into a new TaxRegistry. RegistroZuzendu rebuilds
 * the same native object, wraps its parts in a SubsanacionModificacionTicketBAI message and
 * updates an existing TaxRegistry in place. ObjetoNativoTicketBai picks between a whole-invoice
 * VAT breakdown and one split into product deliveries and services, while the private To* helpers
 * map internal enums to schema enums with a default for values that have no case.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.TicketBAI;
using VellaLio.Taxes;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Xml;

namespace VellaLio.Documents.TicketBAI.v1_2_2
{
    /// <summary>
    /// Every member is static and the class holds no state of its own, so each call works only on
    /// the objects passed in.
    /// </summary>
    public class TicketBaiRegistroAlta_1_2_2
    {
        private static SiNoType ToSiNo(bool value)
        {
            if (value) return SiNoType.S;
            return SiNoType.N;
        }

        /// <summary>
        /// Builds the single recipient entry. A buyer whose document counts as a Spanish
        /// fiscal-residence one goes into Item as the bare DocumentID string. Any other buyer goes
        /// in as an IDOtro carrying the ID, the mapped document type and the residence country
        /// code, so Item holds one of two different types depending on the buyer.
        /// </summary>
        private static IDDestinatario CreateDestinatario(BuyerInfo buyer)
        {
            IDDestinatario ids = new IDDestinatario { ApellidosNombreRazonSocial = buyer.GetFullName() };
            ids.CodigoPostal = buyer.PostalCode;
            ids.Direccion = buyer.Address;
            if (buyer.EsDocumentoResidenteFiscalEspanyol())
            {
                ids.Item = buyer.DocumentID;
            }
            else
            {
                ids.Item = new IDOtro { ID = buyer.DocumentID, IDType = ToIDType(buyer.DocumentTypeID), CodigoPais = ToCountryType(buyer.ResidenceCountry) };
            }
            return ids;
        }

        /// <summary>
        /// Parses the two-letter code as a CountryType2 member name, case-sensitively. Any
        /// exception is swallowed by the bare catch and yields ES: a null country or code, a code
        /// matching no member, or one written in a different case from the member. For example, a
        /// code with no member falls back to ES.
        /// </summary>
        private static CountryType2 ToCountryType(Country country)
        {
            try { return Enum.Parse<CountryType2>(country.Alpha2ISO); }
            catch { return CountryType2.ES; }
        }

        /// <summary>
        /// RESIDENCE_CERT, EU_VAT, NO_ID and any unlisted value all collapse to Item06, so the
        /// mapping cannot be reversed from the schema value.
        /// </summary>
        private static IDTypeType ToIDType(IdDocumentTypeID documentType)
        {
            return documentType switch
            {
                IdDocumentTypeID.NIF => IDTypeType.Item02,
                IdDocumentTypeID.PASSPORT => IDTypeType.Item03,
                IdDocumentTypeID.OTHER => IDTypeType.Item05,
                IdDocumentTypeID.FOREIGN_OFFICIAL_ID => IDTypeType.Item04,
                IdDocumentTypeID.RESIDENCE_CERT => IDTypeType.Item06,
                IdDocumentTypeID.EU_VAT => IDTypeType.Item06,
                IdDocumentTypeID.NO_ID => IDTypeType.Item06,
                _ => IDTypeType.Item06,
            };
        }

        /// <summary>
        /// Only the five rectifying document types have their own code, and any other type yields
        /// R1; ObjetoNativoTicketBai calls this only when EsRectificativa is true.
        /// </summary>
        private static ClaveTipoFacturaType ToClaveTipoFactura(FiscalDocumentTypeID documentType)
        {
            return documentType switch
            {
                FiscalDocumentTypeID.FacturaRectif => ClaveTipoFacturaType.R1,
                FiscalDocumentTypeID.FacturaRectifArt80_3 => ClaveTipoFacturaType.R2,
                FiscalDocumentTypeID.FacturaRectifArt80_4 => ClaveTipoFacturaType.R3,
                FiscalDocumentTypeID.FacturaRectifResto => ClaveTipoFacturaType.R4,
                FiscalDocumentTypeID.FacturaRectifDeFraSimplif => ClaveTipoFacturaType.R5,
                _ => ClaveTipoFacturaType.R1,
            };
        }

        /// <summary>
        /// Copies the series, number and issue date of a referenced invoice; the number is a plain
        /// ToString with no padding.
        /// </summary>
        private static IDFacturaRectificadaSustituidaType ToFacturaRectificadaSustituida(DocumentReference reference)
        {
            return new IDFacturaRectificadaSustituidaType
            {
                SerieFactura = reference.InvoiceSeries,
                NumFactura = reference.InvoiceNumber.ToString(),
                FechaExpedicionFactura = reference.IssueDate.ToTicketBaiString()
            };
        }

        /// <summary>
        /// One detail per fiscal line, with all four amounts formatted by ToTicketBaiString2D;
        /// Descuento comes from the gross line discount while ImporteTotal is the net line total.
        /// </summary>
        private static IDDetalleFacturaType ToDetalleFactura(FiscalDocumentLine line)
        {
            return new IDDetalleFacturaType
            {
                DescripcionDetalle = line.Description,
                Cantidad = line.FiscalQuantity.ToTicketBaiString2D(),
                ImporteUnitario = line.FiscalGrossUnitPrice.ToTicketBaiString2D(),
                Descuento = line.FiscalGrossLineDiscount.ToTicketBaiString2D(),
                ImporteTotal = line.FiscalNetLineTotalAmount.ToTicketBaiString2D()
            };
        }

        /// <summary>
        /// Decides whether the VAT breakdown is split by operation type instead of given for the
        /// whole invoice. Without invoicing information or a buyer the answer is false, so
        /// buyer-less documents get the whole-invoice breakdown. Otherwise the rule depends on the
        /// seller's tax region, and regions without a case also return false.
        /// </summary>
        private static bool UsaDesgloseTipoOperacion(FiscalDocument document, SellerInfo seller)
        {
            InvoicingInfo invoicingInfo = document.InvoicingInformation;
            if (invoicingInfo == null) return false;
            BuyerInfo buyerInfo = document.InvoicingInformation.BuyerInfo;
            if (buyerInfo == null) return false;
            
            // Same object as invoicingInfo above, read again under a shorter name for the region
            // rules.
            InvoicingInfo ii = document.InvoicingInformation;
            switch (seller.TaxRegionID)
            {
                // Gipuzkoa splits whenever the buyer's document is not a Spanish fiscal-residence
                // one, whatever the invoice type.
                case TaxRegionID.FORAL_GIPUZKOA:
                    return !ii.BuyerInfo.EsDocumentoResidenteFiscalEspanyol();
                // Bizkaia splits only complete invoices, and then only for a non-resident buyer or
                // when any line uses regime T51. A non-complete invoice returns false even for a
                // foreign buyer.
                case TaxRegionID.FORAL_BIZKAIA:
                    if (ii.FiscalDocumentTypeID.EsFraCompleta())
                    {
                        if (!ii.BuyerInfo.EsDocumentoResidenteFiscalEspanyol()) return true;
                        if (document.ContainsTaxRegime(RegimenIvaID.T51_OperacionesEnRecargoDeEquivalencia)) return true;
                    }
                    return false;
                // Araba depends on the order of the checks. An Art80_3 invoice to a NIF buyer
                // returns true at the first test. The same type with any other document type, or
                // any Art80_4 invoice, returns false before the residence test is reached. Every
                // other type splits only for a non-resident buyer.
                case TaxRegionID.FORAL_ARABA:
                    if (ii.FiscalDocumentTypeID == FiscalDocumentTypeID.FacturaRectifArt80_3 && ii.BuyerInfo.DocumentTypeID == IdDocumentTypeID.NIF)
                        return true;
                    if (ii.FiscalDocumentTypeID == FiscalDocumentTypeID.FacturaRectifArt80_3 || ii.FiscalDocumentTypeID == FiscalDocumentTypeID.FacturaRectifArt80_4)
                        return false;
                    return !ii.BuyerInfo.EsDocumentoResidenteFiscalEspanyol();
                default:
                    return false;
            }
        }

        /// <summary>
        /// Builds the whole-invoice breakdown with the Any filter. Each of the three groups is
        /// attached only if it is non-empty, and Sujeta is created on first need, so a document
        /// with only non-subject lines gets NoSujeta alone and no empty Sujeta.
        /// </summary>
        private static DesgloseFacturaType CreateDesgloseFactura(FiscalDocument document)
        {
            DesgloseFacturaType desglose = new DesgloseFacturaType();
            InvoicingInfo ii = document.InvoicingInformation;
            // Without invoicing information an empty breakdown object is returned rather than
            // null, so the caller's assignment still has a value.
            if (ii == null) return desglose;

            var noExenta = CreateDetallesNoExenta(document, ProductOrServiceOrAny.Any);
            if (noExenta.Any())
            {
                if (desglose.Sujeta == null) desglose.Sujeta = new SujetaType();
                desglose.Sujeta.NoExenta = noExenta;
            }

            var exenta = CreateDetallesExenta(document, ProductOrServiceOrAny.Any);
            if (exenta.Any())
            {
                if (desglose.Sujeta == null) desglose.Sujeta = new SujetaType();
                desglose.Sujeta.Exenta = exenta;
            }

            var noSujeta = CreateDetallesNoSujeta(document, ProductOrServiceOrAny.Any);
            if (noSujeta.Any()) desglose.NoSujeta = noSujeta;

            return desglose;
        }

        /// <summary>
        /// Builds the same three groups twice: once with the Product filter into Entrega and once
        /// with the Service filter into PrestacionServicios. Each container and its Sujeta are
        /// created by whichever group first needs them, so a goods-only document leaves
        /// PrestacionServicios null.
        /// </summary>
        private static DesgloseTipoOperacionType CreateDesgloseTipoOperacion(FiscalDocument document)
        {
            DesgloseTipoOperacionType dto = new DesgloseTipoOperacionType();
            InvoicingInfo ii = document.InvoicingInformation;
            if (ii == null) return dto;

            // Entrega
            var entregaNoExenta = CreateDetallesNoExenta(document, ProductOrServiceOrAny.Product);
            if (entregaNoExenta.Any())
            {
                if (dto.Entrega == null) dto.Entrega = new Entrega();
                if (dto.Entrega.Sujeta == null) dto.Entrega.Sujeta = new SujetaType();
                dto.Entrega.Sujeta.NoExenta = entregaNoExenta;
            }
            var entregaExenta = CreateDetallesExenta(document, ProductOrServiceOrAny.Product);
            if (entregaExenta.Any())
            {
                if (dto.Entrega == null) dto.Entrega = new Entrega();
                if (dto.Entrega.Sujeta == null) dto.Entrega.Sujeta = new SujetaType();
                dto.Entrega.Sujeta.Exenta = entregaExenta;
            }
            // NoSujeta sits beside Sujeta, so this group only needs Entrega itself and creates no
            // SujetaType.
            var entregaNoSujeta = CreateDetallesNoSujeta(document, ProductOrServiceOrAny.Product);
            if (entregaNoSujeta.Any())
            {
                if (dto.Entrega == null) dto.Entrega = new Entrega();
                dto.Entrega.NoSujeta = entregaNoSujeta;
            }

            // PrestacionServicios
            var prestNoExenta = CreateDetallesNoExenta(document, ProductOrServiceOrAny.Service);
            if (prestNoExenta.Any())
            {
                if (dto.PrestacionServicios == null) dto.PrestacionServicios = new PrestacionServicios();
                if (dto.PrestacionServicios.Sujeta == null) dto.PrestacionServicios.Sujeta = new SujetaType();
                dto.PrestacionServicios.Sujeta.NoExenta = prestNoExenta;
            }
            var prestExenta = CreateDetallesExenta(document, ProductOrServiceOrAny.Service);
            if (prestExenta.Any())
            {
                if (dto.PrestacionServicios == null) dto.PrestacionServicios = new PrestacionServicios();
                if (dto.PrestacionServicios.Sujeta == null) dto.PrestacionServicios.Sujeta = new SujetaType();
                dto.PrestacionServicios.Sujeta.Exenta = prestExenta;
            }
            var prestNoSujeta = CreateDetallesNoSujeta(document, ProductOrServiceOrAny.Service);
            if (prestNoSujeta.Any())
            {
                if (dto.PrestacionServicios == null) dto.PrestacionServicios = new PrestacionServicios();
                dto.PrestacionServicios.NoSujeta = prestNoSujeta;
            }

            return dto;
        }

        /// <summary>
        /// Builds up to four entries, always in this order: plain non-exempt with the flag false,
        /// then with it true, then reverse-charge with false, then with true. Each FiltroNoExenta
        /// call selects breakdown items of one operation type and flag value for the filter. Empty
        /// selections add nothing, so a document with no non-exempt items returns an empty list.
        /// </summary>
        private static List<DetalleNoExentaType> CreateDetallesNoExenta(FiscalDocument document, ProductOrServiceOrAny filter)
        {
            List<DetalleNoExentaType> list = new List<DetalleNoExentaType>();

            var grupo1List = document.ReadOnlyBreakdown.FiltroNoExenta(TipoOperacionIvaID.SujetaNoExenta, false, filter);
            if (grupo1List.Count > 0)
            {
                list.Add(CreateDetalleNoExenta(grupo1List, filter));
            }

            var grupo2List = document.ReadOnlyBreakdown.FiltroNoExenta(TipoOperacionIvaID.SujetaNoExenta, true, filter);
            if (grupo2List.Count > 0)
            {
                list.Add(CreateDetalleNoExenta(grupo2List, filter));
            }

            var grupo3List = document.ReadOnlyBreakdown.FiltroNoExenta(TipoOperacionIvaID.SujetaNoExentaInversionSujetoPasivo, false, filter);
            if (grupo3List.Count > 0)
            {
                list.Add(CreateDetalleNoExenta(grupo3List, filter));
            }

            var grupo4List = document.ReadOnlyBreakdown.FiltroNoExenta(TipoOperacionIvaID.SujetaNoExentaInversionSujetoPasivo, true, filter);
            if (grupo4List.Count > 0)
            {
                list.Add(CreateDetalleNoExenta(grupo4List, filter));
            }

            return list;
        }

        /// <summary>
        /// Groups the items by tax percentage and emits one DetalleIVA per group. TipoNoExenta is
        /// read from the first group's mode only, so all items passed in are taken to share one
        /// mode; callers pass only non-empty lists.
        /// </summary>
        private static DetalleNoExentaType CreateDetalleNoExenta(IReadOnlyList<TaxBreakdownItem> items, ProductOrServiceOrAny filter)
        {
            var grupoNoExentaIVA = items.AgrupaPorPorcentajeImpuesto();
            return new DetalleNoExentaType
            {
                TipoNoExenta = ToTipoNoExenta(grupoNoExentaIVA[0].TaxModeID),
                DesgloseIVA = grupoNoExentaIVA.Select(x => CreateDetalleIVA(x, filter)).ToList()
            };
        }

        /// <summary>
        /// T50 and T51 both map to S2; T00 and any unlisted mode map to S1.
        /// </summary>
        private static TipoOperacionSujetaNoExentaType ToTipoNoExenta(ModoOperacionIvaID mode)
        {
            return mode switch
            {
                ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo => TipoOperacionSujetaNoExentaType.S1,
                ModoOperacionIvaID.T50_NoExentaConInversionSujetoPasivo => TipoOperacionSujetaNoExentaType.S2,
                ModoOperacionIvaID.T51_NoExentaSinInversionConInversionSujetoPasivo => TipoOperacionSujetaNoExentaType.S2,
                _ => TipoOperacionSujetaNoExentaType.S1,
            };
        }

        /// <summary>
        /// Base, fee and surcharge fee are taken for the portion matching the filter, so one item
        /// can report different amounts under Product, Service and Any. An item with TaxSurcharge
        /// false gets the flag N and no surcharge fields.
        /// </summary>
        private static DetalleIVAType CreateDetalleIVA(TaxBreakdownItem item, ProductOrServiceOrAny filter)
        {
            var dto = new DetalleIVAType
            {
                TipoImpositivo = item.TaxPercentage.ToTicketBaiString2D(),
                BaseImponible = item.TaxBaseProductOrServiceOrAny(filter).ToTicketBaiString2D(),
                CuotaImpuesto = item.TaxFeeProductOrServiceOrAny(filter).ToTicketBaiString2D(),
                OperacionEnRecargoDeEquivalenciaORegimenSimplificado = ToSiNo(item.TaxSurcharge)
            };

            // The surcharge rate and fee are set only when surcharge applies; otherwise both keep
            // their defaults and only the flag reports it.
            if (item.TaxSurcharge)
            {
                dto.TipoRecargoEquivalencia = item.SurchargePercentage.ToTicketBaiString2D();
                dto.CuotaRecargoEquivalencia = item.SurchargeFeeProductOrServiceOrAny(filter).ToTicketBaiString2D();
            }

            return dto;
        }

        /// <summary>
        /// Selects exempt items for the filter and groups them by VAT mode, giving one
        /// DetalleExenta per mode. With no exempt items it returns an empty list, which the callers
        /// treat as absent.
        /// </summary>
        private static List<DetalleExentaType> CreateDetallesExenta(FiscalDocument document, ProductOrServiceOrAny filter)
        {
            var grupos = document.ReadOnlyBreakdown.FiltraPorTipoOperacion(TipoOperacionIvaID.SujetaExenta, filter).AgrupaPorModoIVA();
            return grupos.Select(x => CreateDetalleExenta(x, filter)).ToList();
        }

        /// <summary>
        /// Only the taxable base is reported; exempt entries carry no rate or fee.
        /// </summary>
        private static DetalleExentaType CreateDetalleExenta(TaxBreakdownItem item, ProductOrServiceOrAny filter)
        {
            return new DetalleExentaType
            {
                CausaExencion = ToCausaExencion(item.TaxModeID),
                BaseImponible = item.TaxBaseProductOrServiceOrAny(filter).ToTicketBaiString2D()
            };
        }

        /// <summary>
        /// T04 and T05 share E4 and T06 maps to E5, so the schema codes do not follow the internal
        /// numbering; unlisted modes fall back to E1.
        /// </summary>
        private static CausaExencionType ToCausaExencion(ModoOperacionIvaID mode)
        {
            return mode switch
            {
                ModoOperacionIvaID.T01_ExentaPorArt20 => CausaExencionType.E1,
                ModoOperacionIvaID.T02_ExentaPorArt21 => CausaExencionType.E2,
                ModoOperacionIvaID.T03_ExentaPorArt22 => CausaExencionType.E3,
                ModoOperacionIvaID.T04_ExentaPorArt23 => CausaExencionType.E4,
                ModoOperacionIvaID.T05_ExentaPorArt24 => CausaExencionType.E4,
                ModoOperacionIvaID.T06_ExentaPorArt25 => CausaExencionType.E5,
                ModoOperacionIvaID.T30_ExentaPorOtros => CausaExencionType.E6,
                _ => CausaExencionType.E1,
            };
        }

        /// <summary>
        /// Same as CreateDetallesExenta but for non-subject items, one entry per VAT mode.
        /// </summary>
        private static List<DetalleNoSujeta> CreateDetallesNoSujeta(FiscalDocument document, ProductOrServiceOrAny filter)
        {
            var grupos = document.ReadOnlyBreakdown.FiltraPorTipoOperacion(TipoOperacionIvaID.NoSujeta, filter).AgrupaPorModoIVA();
            return grupos.Select(x => CreateDetalleNoSujeta(x, filter)).ToList();
        }

        /// <summary>
        /// The amount reported is the taxable base of the portion matching the filter.
        /// </summary>
        private static DetalleNoSujeta CreateDetalleNoSujeta(TaxBreakdownItem item, ProductOrServiceOrAny filter)
        {
            return new DetalleNoSujeta
            {
                Causa = ToCausaNoSujeta(item.TaxModeID),
                Importe = item.TaxBaseProductOrServiceOrAny(filter).ToTicketBaiString2D()
            };
        }

        /// <summary>
        /// Unlisted modes fall back to OT.
        /// </summary>
        private static CausaNoSujetaType ToCausaNoSujeta(ModoOperacionIvaID mode)
        {
            return mode switch
            {
                ModoOperacionIvaID.T1001_NoSujetaOT => CausaNoSujetaType.OT,
                ModoOperacionIvaID.T1002_NoSujetaRL => CausaNoSujetaType.RL,
                ModoOperacionIvaID.T1003_NoSujetaVT => CausaNoSujetaType.VT,
                ModoOperacionIvaID.T1004_NoSujetaIE => CausaNoSujetaType.IE,
                _ => CausaNoSujetaType.OT,
            };
        }

        /// <summary>
        /// Returns null when the document has no ChainingInfo, so the chaining element is left out.
        /// Otherwise it copies the previous document's series, number, issue date and stored
        /// signature value.
        /// </summary>
        private static EncadenamientoFacturaAnteriorType CreateEncadenamiento(InvoicingInfo invoicingInfo)
        {
            if (invoicingInfo.ChainingInfo == null) return null;
            ChainingInfo chainingInfo = invoicingInfo.ChainingInfo;

            return new EncadenamientoFacturaAnteriorType
            {
                SerieFacturaAnterior = chainingInfo.PreviousDocSeries,
                NumFacturaAnterior = chainingInfo.PreviousDocNumber.ToString(),
                FechaExpedicionFacturaAnterior = chainingInfo.PreviousDocIssueDate.ToTicketBaiString(),
                SignatureValueFirmaFacturaAnterior = chainingInfo.PreviousDocHash
            };
        }

        /// <summary>
        /// The software name and licence are looked up by tax region and test mode, so the same
        /// SoftwareInfo can report different values per region or in test mode. The developer
        /// entity is identified by the manufacturer's NIF.
        /// </summary>
        private static SoftwareFacturacionType CreateSoftwareFacturacion(SoftwareManufacturer manufacturer, SoftwareInfo softwareInfo, SellerInfo seller)
        {
            var nameAndLicence = softwareInfo.GetTicketBaiSoftwareNameAndLicence(seller.TaxRegionID, seller.TaxControlTestMode);
            string name = nameAndLicence.Item1;
            string licence = nameAndLicence.Item2;

            return new SoftwareFacturacionType
            {
                EntidadDesarrolladora = new EntidadDesarrolladoraType { Item = manufacturer.NIF },
                LicenciaTBAI = licence,
                Nombre = name,
                Version = softwareInfo.Version
            };
        }

        /// <summary>
        /// Each regime with a case maps to the schema item with the same number; any regime without
        /// a case falls back to Item01.
        /// </summary>
        private static IdOperacionesTrascendenciaTributariaType ToClaveRegimen(RegimenIvaID regimen)
        {
            return regimen switch
            {
                RegimenIvaID.T01_RegimenGeneral => IdOperacionesTrascendenciaTributariaType.Item01,
                RegimenIvaID.T02_Exportacion => IdOperacionesTrascendenciaTributariaType.Item02,
                RegimenIvaID.T03_BienesUsadosArteColeccion => IdOperacionesTrascendenciaTributariaType.Item03,
                RegimenIvaID.T04_OroInversion => IdOperacionesTrascendenciaTributariaType.Item04,
                RegimenIvaID.T05_AgenciasViaje => IdOperacionesTrascendenciaTributariaType.Item05,
                RegimenIvaID.T06_EntidadesEnIVA_Avanzado => IdOperacionesTrascendenciaTributariaType.Item06,
                RegimenIvaID.T07_CriterioCaja => IdOperacionesTrascendenciaTributariaType.Item07,
                RegimenIvaID.T08_IPSI_IGIC => IdOperacionesTrascendenciaTributariaType.Item08,
                RegimenIvaID.T09_AgenciasViaje2 => IdOperacionesTrascendenciaTributariaType.Item09,
                RegimenIvaID.T10_Honorarios => IdOperacionesTrascendenciaTributariaType.Item10,
                RegimenIvaID.T11_ArrendamientoLocalNegocioConRetencion => IdOperacionesTrascendenciaTributariaType.Item11,
                RegimenIvaID.T14_PendienteDevengo1 => IdOperacionesTrascendenciaTributariaType.Item14,
                RegimenIvaID.T15_PendienteDevengo2 => IdOperacionesTrascendenciaTributariaType.Item15,
                RegimenIvaID.T19_RegimenEspecialAgriculturaGanaderiaPesca => IdOperacionesTrascendenciaTributariaType.Item19,
                RegimenIvaID.T51_OperacionesEnRecargoDeEquivalencia => IdOperacionesTrascendenciaTributariaType.Item51,
                RegimenIvaID.T52_OperacionesEnRegimenSimplificado => IdOperacionesTrascendenciaTributariaType.Item52,
                RegimenIvaID.T53_NoEsEmpresarioProfesional => IdOperacionesTrascendenciaTributariaType.Item53,
                _ => IdOperacionesTrascendenciaTributariaType.Item01,
            };
        }

        /// <summary>
        /// Creates a new registry for an invoice. Calculate must succeed before the native object
        /// is built, so that object and the totals below are read from the calculated document.
        /// Errors from Calculate or Firmar are passed back without a value.
        /// </summary>
        public static Result<TaxRegistry> RegistroAlta(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO)
        {
            // Every missing input returns the same Error_DocFiscalSinInfo message, so the result
            // does not tell which check failed.
            if (fiscalDocument == null) return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            if (fiscalDocument.InvoicingInformation == null) return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            if (taxSystemDTO == null) return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            if (fiscalDocument.FiscalControlConfig == null || fiscalDocument.FiscalControlConfig.TicketBaiVersionConfig == null)
                return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();
            if (taxSystemDTO.SellerInfo.SigningCertificate == null) return Resources.Error_DocFiscalSinInfo.ToResult<TaxRegistry>();

            Result calcResult = fiscalDocument.Calculate(taxSystemDTO);
            if (calcResult.HasErrors) return calcResult.ToNoValueResult<TaxRegistry>();

            InvoicingInfo ii = fiscalDocument.InvoicingInformation;
            SoftwareInstallation installation = taxSystemDTO.SoftwareInstallation;
            SellerInfo sellerInfo = taxSystemDTO.SellerInfo;
            SoftwareManufacturer manufacturer = taxSystemDTO.SoftwareManufacturer;
            SoftwareInfo softwareInfo = taxSystemDTO.SoftwareInfo;

            string ownerID = installation.OwnerID;

            Result<XmlDocument> result = VellaLio.Taxes.TicketBAI.TicketBaiFirma.Firmar(
                ObjetoNativoTicketBai(fiscalDocument, ii, installation, sellerInfo, manufacturer, softwareInfo),
                sellerInfo.SigningCertificate, ii.CreationDateTime,
                fiscalDocument.FiscalControlConfig.TicketBaiVersionConfig.SignaturePolicyHash,
                fiscalDocument.FiscalControlConfig.TicketBaiVersionConfig.SignaturePolicyHashAlgorithm,
                fiscalDocument.FiscalControlConfig.TicketBaiVersionConfig.SignaturePolicyIdentifier);
            if (result.HasErrors) return result.ToNoValueResult<TaxRegistry>();

            XmlDocument xmlDocument = result.Value;
            if (xmlDocument == null || xmlDocument.DocumentElement == null)
                return new ResultBuilder<TaxRegistry>().Add(Resources.SinSignatureValue);

            // Looks for the element under the ds prefix first and then without it, because
            // GetElementsByTagName matches the qualified name literally.
            XmlNodeList node = xmlDocument.DocumentElement.GetElementsByTagName("ds:SignatureValue");
            if (node == null || node.Count == 0) node = xmlDocument.DocumentElement.GetElementsByTagName("SignatureValue");
            if (node == null || node.Count == 0) return new ResultBuilder<TaxRegistry>().Add(Resources.SinSignatureValue);

            var xmlNode = node[0];
            if (xmlNode == null) return new ResultBuilder<TaxRegistry>().Add(Resources.SinSignatureValue);
            // Hash is always exactly 100 characters: a shorter value is right-padded with '0' and
            // a longer one is cut. A 344-character value keeps its first 100 characters; an
            // 80-character one gets 20 zeros appended.
            string hash = xmlNode.InnerText.PadRight(100, '0').Substring(0, 100);

            // The identifier code is built from the seller NIF, the creation date and this
            // 100-character hash. It is then split into two sub-lines, which are stored
            // separately.
            string docId = TicketBaiCodigoIdentificativo.Calcular(sellerInfo.SellerNIF, ii.CreationDate, hash);
            var subLineas = TicketBaiCodigoIdentificativo.Sublineas(docId);
            string docIdSub1 = subLineas.Item1;
            string docIdSub2 = subLineas.Item2;

            // The QR is computed from the version config, test mode, identifier code, series,
            // number and net total.
            string qr = TicketBaiQR.Calcular(fiscalDocument.FiscalControlConfig.TicketBaiVersionConfig,
                sellerInfo.TaxControlTestMode, docId, ii.InvoiceSeries, ii.InvoiceNumber, fiscalDocument.NetTotal);

            // ID is 0 for a record not yet stored. GenerationOffsetHours keeps only the whole
            // hours of the offset, so +05:30 stores 5. Cuota is NetTotal minus GrossTotal, for
            // example 121.00 - 100.00 = 21.00. The chaining fields fall back to empty strings, 0
            // or null when there is no ChainingInfo.
            TaxRegistry taxRegistry = new TaxRegistry
            {
                ID = 0,
                Pending = sellerInfo.InitialPending(),
                SellerNIF = sellerInfo.SellerNIF,
                OwnerID = ownerID,
                InstallationID = installation.InstallationIdentifier,
                FiscalControlVersionID = taxSystemDTO.TaxEngine.FiscalControlVersion.ID,
                TestMode = sellerInfo.TaxControlTestMode,
                TaxSendingMode = sellerInfo.TaxSendingMode,
                RequirementCode = null,
                IsCanceled = false,
                DelayedSend = false,
                ExternalSync = false,
                InvoiceSeriesNumber = ii.InvoiceNumberSeries?.UnitaryString ?? "",
                InvoiceSeries = ii.InvoiceSeries,
                InvoiceNumber = ii.InvoiceNumber,
                GenerationDateTime = ii.CreationDateTime.DateTime,
                GenerationOffsetHours = ii.CreationDateTime.Offset.Hours,
                XmlZipRegistry = ZipUtils.ZipString(xmlDocument.OuterXml),
                XmlRegistry = xmlDocument,
                Hash = hash,
                QR = qr,
                DocumentIdentifier = docId,
                DocumentIdentifierSub1 = docIdSub1,
                DocumentIdentifierSub2 = docIdSub2,
                CloudStatus = sellerInfo.InitialCloudStatus(),
                PreviousDocSeriesNumber = ii.ChainingInfo?.PreviousDocSeriesNumber ?? "",
                PreviousDocSeries = ii.ChainingInfo?.PreviousDocSeries ?? "",
                PreviousDocNumber = ii.ChainingInfo?.PreviousDocNumber ?? 0,
                PreviousDocIssueDate = ii.ChainingInfo?.PreviousDocIssueDate,
                PreviousDocHash = ii.ChainingInfo?.PreviousDocHash ?? "",
                Corrections = null,
                Extension = null,
                FCR = taxSystemDTO.FCR,
                Importe = fiscalDocument.NetTotal,
                Cuota = fiscalDocument.NetTotal - fiscalDocument.GrossTotal
            };

            return new ResultBuilder<TaxRegistry>(taxRegistry);
        }

        /// <summary>
        /// Builds the unsigned native object used by both RegistroAlta and RegistroZuzendu. It
        /// writes into the Emisor, CabeceraFactura, DatosFactura and TipoDesglose objects that it
        /// reads from the new Sujetos and Factura. Signature is left null for the signing step.
        /// </summary>
        public static TicketBai ObjetoNativoTicketBai(FiscalDocument fiscalDocument, InvoicingInfo invoicingInfo, SoftwareInstallation softwareInstallation, SellerInfo sellerInfo, SoftwareManufacturer softwareManufacturer, SoftwareInfo softwareInfo)
        {
            TicketBai ticketBai = new TicketBai();

            ticketBai.Cabecera = new Cabecera { IDVersionTBAI = IDVersionTicketBaiType.Item12 };

            ticketBai.Sujetos = new Sujetos();
            ticketBai.Sujetos.Emisor.NIF = sellerInfo.SellerNIF;
            ticketBai.Sujetos.Emisor.ApellidosNombreRazonSocial = sellerInfo.GetFullName();
            ticketBai.Sujetos.VariosDestinatarios = SiNoType.N;
            ticketBai.Sujetos.EmitidaPorTercerosODestinatario = EmitidaPorTercerosType.N;

            // Recipients are written only for identified invoice types that have a buyer, and then
            // as a single-entry list.
            if (invoicingInfo.FiscalDocumentTypeID.EsFraIdentificada() && invoicingInfo.BuyerInfo != null)
            {
                // This changes the caller's BuyerInfo itself: after the call its ResidenceCountry
                // stays RS, and any later code reading the same buyer sees that value.
                if (invoicingInfo.BuyerInfo.ResidenceCountry.Alpha2ISO == "XI")
                    invoicingInfo.BuyerInfo.ResidenceCountry = Country_Set.RS;
                ticketBai.Sujetos.Destinatarios = new List<IDDestinatario> { CreateDestinatario(invoicingInfo.BuyerInfo) };
            }

            ticketBai.Factura = new Factura();
            CabeceraFacturaType cabeceraFact = ticketBai.Factura.CabeceraFactura;
            cabeceraFact.NumFactura = invoicingInfo.InvoiceNumber.ToString();
            cabeceraFact.SerieFactura = invoicingInfo.InvoiceSeries;
            cabeceraFact.FechaExpedicionFactura = invoicingInfo.CreationDate.ToTicketBaiString();
            cabeceraFact.HoraExpedicionFactura = invoicingInfo.CreationTime.ToTicketBaiString();
            cabeceraFact.FacturaSimplificada = ToSiNo(invoicingInfo.FiscalDocumentTypeID.EsFraSimplificada());
            // A substitution is declared only when the type is substitutive and a list of
            // substituted invoices exists.
            bool esSustitucion = invoicingInfo.FiscalDocumentTypeID.EsSustitutiva() && invoicingInfo.SubstitutedInvoices != null;
            cabeceraFact.FacturaEmitidaSustitucionSimplificada = ToSiNo(esSustitucion);
            if (esSustitucion && invoicingInfo.SubstitutedInvoices != null)
            {
                cabeceraFact.FacturasRectificadasSustituidas = invoicingInfo.SubstitutedInvoices.Select(x => ToFacturaRectificadaSustituida(x)).ToList();
            }
            // When both substitution and rectification apply, the rectified list assigned here
            // replaces the substituted list set just above. The rectification kind is fixed to I,
            // with no substitution amount.
            if (invoicingInfo.FiscalDocumentTypeID.EsRectificativa() && invoicingInfo.RectifiedInvoices != null)
            {
                cabeceraFact.FacturaRectificativa = new FacturaRectificativaType
                {
                    Codigo = ToClaveTipoFactura(invoicingInfo.FiscalDocumentTypeID),
                    Tipo = ClaveTipoRectificativaType.I,
                    ImporteRectificacionSustitutiva = null
                };
                cabeceraFact.FacturasRectificadasSustituidas = invoicingInfo.RectifiedInvoices.Select(x => ToFacturaRectificadaSustituida(x)).ToList();
            }

            DatosFacturaType datosFactura = ticketBai.Factura.DatosFactura;
            // The invoice total is the net total produced by Calculate.
            datosFactura.ImporteTotalFactura = fiscalDocument.NetTotal.ToTicketBaiString2D();
            datosFactura.DescripcionFactura = invoicingInfo.OperationDescription;
            // Per-line details are included only when the config asks for a line breakdown.
            if (fiscalDocument.FiscalControlConfig.LineBreakdown)
            {
                datosFactura.DetallesFactura = fiscalDocument.ReadOnlyFiscalLines.Select(x => ToDetalleFactura(x)).ToList();
            }
            // One Claves entry is written per distinct tax regime on the document.
            datosFactura.Claves = fiscalDocument.GetDifferentTaxRegimes().Select(x => new IDClaveType { ClaveRegimenIvaOpTrascendencia = ToClaveRegimen(x) }).ToList();

            // Item accepts either breakdown type; UsaDesgloseTipoOperacion chooses which one from
            // the seller's region and the buyer.
            if (!UsaDesgloseTipoOperacion(fiscalDocument, sellerInfo))
            {
                ticketBai.Factura.TipoDesglose.Item = CreateDesgloseFactura(fiscalDocument);
            }
            else
            {
                ticketBai.Factura.TipoDesglose.Item = CreateDesgloseTipoOperacion(fiscalDocument);
            }

            ticketBai.HuellaTBAI = new HuellaTBAI
            {
                EncadenamientoFacturaAnterior = CreateEncadenamiento(invoicingInfo),
                Software = CreateSoftwareFacturacion(softwareManufacturer, softwareInfo, sellerInfo),
                NumSerieDispositivo = sellerInfo.DeviceSerialNumber
            };

            ticketBai.Signature = null;
            return ticketBai;
        }

        /// <summary>
        /// Builds a correction message for an invoice that already has a registry, and updates that
        /// registry in place instead of returning a new one. The message reuses the earlier Hash as
        /// SignatureValueFirmaFactura and is serialized without going through Firmar. Accion is A0
        /// while the registry has no cloud tracking code, and A1 once it has one.
        /// </summary>
        public static Result RegistroZuzendu(FiscalDocument fiscalDocument, TaxSystemDTO taxSystemDTO, TaxRegistry taxRegistryInicial)
        {
            if (fiscalDocument == null) return Resources.Error_DocFiscalSinInfo.ToResult();
            if (fiscalDocument.InvoicingInformation == null) return Resources.Error_DocFiscalSinInfo.ToResult();
            if (taxSystemDTO == null) return Resources.Error_DocFiscalSinInfo.ToResult();
            if (fiscalDocument.FiscalControlConfig == null || fiscalDocument.FiscalControlConfig.TicketBaiVersionConfig == null)
                return Resources.Error_DocFiscalSinInfo.ToResult();
            if (taxSystemDTO.SellerInfo.SigningCertificate == null) return Resources.Error_DocFiscalSinInfo.ToResult();

            // Calculate runs first so the correction carries the recalculated totals; its errors
            // are returned unchanged.
            Result calcResult = fiscalDocument.Calculate(taxSystemDTO);
            if (calcResult.HasErrors) return calcResult;

            InvoicingInfo ii = fiscalDocument.InvoicingInformation;
            SoftwareInstallation installation = taxSystemDTO.SoftwareInstallation;
            SellerInfo sellerInfo = taxSystemDTO.SellerInfo;
            SoftwareManufacturer manufacturer = taxSystemDTO.SoftwareManufacturer;
            SoftwareInfo softwareInfo = taxSystemDTO.SoftwareInfo;

            string hashAnterior = taxRegistryInicial.Hash;
            TicketBai tbai = ObjetoNativoTicketBai(fiscalDocument, ii, installation, sellerInfo, manufacturer, softwareInfo);

            Result<string> snf = VellaLio.Taxes.XmlUtils.ObjectToXmlString(new SubsanacionModificacionTicketBAI
            {
                Cabecera = new Cabecera2
                {
                    IDVersion = IDVersionType.Item10,
                    Accion = string.IsNullOrEmpty(taxRegistryInicial.CloudTrackingCode) ? AccionType.A0 : AccionType.A1
                },
                Sujetos = tbai.Sujetos,
                Factura = tbai.Factura,
                HuellaTBAI = tbai.HuellaTBAI,
                SignatureValueFirmaFactura = hashAnterior
            });
            if (snf.HasErrors) return snf;

            string xmlString = snf.Value;
            // The QR reuses the original DocumentIdentifier, while the series, number and total
            // come from the recalculated document.
            string qr = VellaLio.Taxes.TicketBAI.TicketBaiQR.Calcular(fiscalDocument.FiscalControlConfig.TicketBaiVersionConfig,
                sellerInfo.TaxControlTestMode, taxRegistryInicial.DocumentIdentifier,
                ii.InvoiceSeries, ii.InvoiceNumber, fiscalDocument.NetTotal);

            // Pending is set and ExternalSync cleared, and the zipped XML and QR are replaced.
            // Hash, DocumentIdentifier and XmlRegistry keep their earlier values.
            taxRegistryInicial.Pending = true;
            taxRegistryInicial.ExternalSync = false;
            taxRegistryInicial.XmlZipRegistry = ZipUtils.ZipString(xmlString);
            taxRegistryInicial.QR = qr;

            return Result.OK_static;
        }
    }
}
