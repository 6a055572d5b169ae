/*
 * Builds a FiscalDocument from an invoice DTO through the TaxSystemManager, and can turn it into a
 * registration or correction registry. GetFiscalDocument creates the empty document and fetches
 * the seller's tax settings. It then converts each DTO line, adjusting exemption mode, price and
 * discount or supplement, and attaches buyer, rectified and substituted invoice references before
 * calculating totals. If the calculated net total differs from the DTO total, it tries a
 * correction from the DTO's VAT breakdown before rejecting the document.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.ES;
using VellaLio.Taxes.Shared.DTOs;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using VellaLio.Taxes.TaxSystem;
using System;
using System.Linq;

namespace VellaLio.Taxes.Renverel_Net.ControlFiscal
{
    /// <summary>
    /// Clase para crear la factura fiscal a partir del DTO del servicio y obtener el registro de alta.
    /// </summary>
    public class AdaptadorFiscalDocument
    {
        // ------------------------------------------------------------------------
        public static Message Error_IvaIncAdd
        {
            get {
                // Each access builds a new Message instance.
                return Message.NewUserError("", "Hay líneas con 'iva incluido' y sin 'iva incluido'.");
            }
        }
        // ------------------------------------------------------------------------
        public static Message Error_DiscrepanciaTotales
        {
            get {
                return Message.NewUserError("Adaptador RENVEREL-Cloud / RENVERELTaxes", "Discrepancia en los totales de la factura entre RENVEREL-Cloud y TaxSystem (Renverel-Net)");
            }
        }
        // ------------------------------------------------------------------------
        public static Message Error_NoInvoicingInfo
        {
            get {
                return Message.NewInternalError("No se definió InvoicingInformation en FacturaFiscal");
            }
        }

		//--------------------------------------------------------------------------------------------
		public static Result<TaxRegistry> GetTaxRegistry(TaxSystemManager TSM, FraCoreInfo fraDTO)
		{
			var fdRes = GetFiscalDocument(TSM, fraDTO);
			if (fdRes.HasErrors) {
				// Building errors are rewrapped as a valueless registry result, so callers always
				// see a single result type.
				return fdRes.ToNoValueResult<TaxRegistry>();
			}
			return TSM.RegistroAlta(fdRes.Value);
		}
		//--------------------------------------------------------------------------------------------
		public static Result<TaxRegistry> GetTaxRegistryCorreccion(TaxSystemManager TSM, FraCoreInfo fraDTO, int idCorreccion)
		{
			var fdRes = GetFiscalDocument(TSM, fraDTO);
			if (fdRes.HasErrors) {
				return fdRes.ToNoValueResult<TaxRegistry>();
			}
			// idCorreccion is handed unchanged to RegistroCorreccion.
			return TSM.RegistroCorreccion(fdRes.Value, idCorreccion);
		}
		//--------------------------------------------------------------------------------------------
		public static Result<FiscalDocument> GetFiscalDocument(TaxSystemManager TSM, FraCoreInfo fraDTO)
		{
			var fdRes = TSM.FiscalDocumentFactory(fraDTO.NIF_Emisor, fraDTO.TipoDocumento, fraDTO.Serie, fraDTO.Numero, fraDTO.FechaEmision, fraDTO.FechaOperacion);
			if (fdRes.HasErrors) {
				return fdRes;
			}

			var fiscalDocument = fdRes.Value;
			// Later steps write into InvoicingInformation, so a document without it is rejected
			// before any line is added.
			if (fiscalDocument.InvoicingInformation == null) {
				return Error_NoInvoicingInfo.ToResult<FiscalDocument>();
			}

			var sellerNIF = fiscalDocument.InvoicingInformation.SellerNIF;
			// Tax settings are looked up by the seller NIF of the created document and are needed
			// later by Calculate.
			var taxSistemDTO_Res = TSM.GetTaxSistemDTO(sellerNIF);
			if (taxSistemDTO_Res.HasErrors) {
				return taxSistemDTO_Res.ToNoValueResult<FiscalDocument>(); // no pudimos completar la operación
			}
			var taxSystemDTO = taxSistemDTO_Res.Value;

			//----------------------------------------------------------------------------------------
			int lindex = 1;
			// taxSurcharge becomes true when any line has a positive RE rate. The two mode flags
			// record whether any line includes VAT and whether any does not, so mixing can be
			// detected after the loop.
			bool taxSurcharge = false;
			bool taxIncludedMode = false;
			bool taxMode = false;
			foreach (var fraLinea in fraDTO.Lineas) {
				if (fraLinea.PorcentajeRE > 0) {
					taxSurcharge = true;
				}
                if (fraLinea.IVA_Incluido) {
					taxIncludedMode = true;
				}
				else {
					taxMode = true;
				}
				var fraRateTax = fraLinea.PorcentajeIVA;
				var fraRateTaxModeID = fraLinea.IvaModo;
				// A non-zero VAT rate conflicts with an exemption mode. The DTO line itself is
				// overwritten with ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo before
				// being copied.
				if (fraRateTax != 0 && fraRateTaxModeID.IsExemption()) {
					fraLinea.IvaModo = ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo;
				}
				//----------------------------------------------------------------------------------------
				if (fraLinea.Total_Sin_Dto_Linea > fraLinea.Cantidad * fraLinea.Precio) {
					fraLinea.Precio = fraLinea.Total_Sin_Dto_Linea / fraLinea.Cantidad;
				}
				var fdl = new FiscalDocumentLine() {
					LineID = lindex,
					Description = fraLinea.Descripcion,
					InitQuantity = fraLinea.Cantidad,
					PriceRate = fraLinea.Precio,
					PriceRateTI = fraLinea.IVA_Incluido,
					TaxPercentage = fraLinea.PorcentajeIVA,
					TaxSurchargePercentage = fraLinea.PorcentajeRE,
					TaxModeID = fraLinea.IvaModo,
					TaxRegime = fraLinea.IvaRegimen,
					ProductOrService = fraLinea.ProductoServicio,
				};
                // Equal totals mean the line has neither discount nor supplement.
                if(fraLinea.Total_Sin_Dto_Linea == fraLinea.Total_Real_Linea) {
                    fdl.LineSupplement = 0;
                    fdl.LineDiscount = 0;
                } else {
					var diff = fraLinea.Total_Sin_Dto_Linea - fraLinea.Total_Real_Linea;
					// The difference is weighted by the quantity's sign so return lines work too.
					// For quantity 2 with totals 20 and 18, diff is 2 and becomes a discount of 2.
					// For quantity -2 with totals -20 and -18, diff is -2, the product is 2, and
					// the discount is -2. For quantity 2 with totals 20 and 22, the supplement is
					// 2.
					if (decimal.Sign(fraLinea.Cantidad)* diff >= 0) {
                    	fdl.LineDiscount = diff;
						fdl.LineSupplement = 0;
					} else {
                    	fdl.LineDiscount = 0;
						fdl.LineSupplement = -diff;
					}
				}
				// Lines must all be added before Calculate runs below.
				fiscalDocument.Add(fdl);
				lindex++;
			} // end of foreach of lines
               
          	// The mixed-mode check runs only after every line was already added. The partly built
          	// document is dropped and only the error is returned.
          	if(taxIncludedMode && taxMode) {
        		return Error_IvaIncAdd.ToResult<FiscalDocument>();
        	}

			fiscalDocument.InvoicingInformation.OperationDescription = fraDTO.Descripcion;
			fiscalDocument.TaxIncludedMode = taxIncludedMode;
			fiscalDocument.TaxSurcharge = taxSurcharge;

			// ---------------------------------------------------------------------------
			// destinatario
			if (!string.IsNullOrEmpty(fraDTO.Destinatario_ValorID)) {
				fiscalDocument.InvoicingInformation.BuyerInfo = new BuyerInfo() {
					DocumentID = fraDTO.Destinatario_ValorID,
					ResidenceCountry = Country.FromAlpha2ISO(fraDTO.Destinatario_PaisAlfa2),
					DocumentTypeID = fraDTO.Destinatario_TipoID,
					Name = fraDTO.Destinatario_Descripcion,
					Surname1 = "",
					Surname2 = "",
					Address = fraDTO.Destinatario_Direccion,
					PostalCode = fraDTO.Destinatario_CodigoPostal,
					InvoiceIssuerType = InvoiceIssuerType.Normal,
					ModoOperacionIvaForzado = null,
				};
			}
			//----------------------------------------------------------------------------------------
			// Factura rectificada -> sólo en el caso de facturas rectifictivas
			if (!string.IsNullOrEmpty(fraDTO.FacturaRectificada_Serie) && fraDTO.FacturaRectificada_Numero > 0) {
				// The reference is added only when the list already exists; otherwise the
				// rectified invoice data is skipped without error.
				if (fiscalDocument.InvoicingInformation.RectifiedInvoices != null) {
					fiscalDocument.InvoicingInformation.RectifiedInvoices.Add(new DocumentReference() {
						InvoiceSeries = fraDTO.FacturaRectificada_Serie,
						InvoiceNumber = fraDTO.FacturaRectificada_Numero,
						IssueDate = DateOnly.FromDateTime(fraDTO.FacturaRectificada_Fecha),
						TaxBase = fraDTO.FacturaRectificada_Base,
						TaxFee = fraDTO.FacturaRectificada_CuotaIVA,
						TaxSurcharge = fraDTO.FacturaRectificada_CuotaRE,
					});
				}
			}
			//----------------------------------------------------------------------------------------
			// Factura sustituida -> sólo en el caso de facturas "17 sustitución"
			if (fraDTO.FacturasSustituidas != null && fraDTO.FacturasSustituidas.Count() > 0) {
				if (fiscalDocument.InvoicingInformation.SubstitutedInvoices != null) {
					foreach (var fraSust in fraDTO.FacturasSustituidas) {
						int numero = 0;
						// A number that fails to parse leaves numero at 0, since TryParse writes 0
						// on failure. Amounts for substituted invoices are always zero.
						int.TryParse(fraSust.Numero, out numero);
						fiscalDocument.InvoicingInformation.SubstitutedInvoices.Add(new DocumentReference() {
							InvoiceSeries = fraSust.Serie,
							InvoiceNumber = numero,
							IssueDate = DateOnly.FromDateTime(fraSust.FechaHora),
							TaxBase = 0,
							TaxFee = 0,
							TaxSurcharge = 0,
						});
					}
				}
			}

			//----------------------------------------------------------------------------------------
			var res = fiscalDocument.Calculate(taxSystemDTO);
			// After a successful Calculate, adding lines would invalidate the computed totals.
			if (res.HasErrors) {
				return res.ToNoValueResult<FiscalDocument>();
			}
			// No meter más líneas en la factura a partir de este punto, pues invalidaríamos el cálculo para 'fiscalDocument'

			//----------------------------------------------------------------------------------------
            // Prueba de desgloses
			if (fiscalDocument.NetTotal != fraDTO.ImporteTotal) {
				// hay prgs que piensan que el total tiene que salir igual ;(
				if (fraDTO.DesgloseIva != null && fraDTO.DesgloseIva.Count > 0) {
					// hay desglose: ¿cuadran las bases imponibles?
                	var feesList = fraDTO.DesgloseIva
						.Select(x => breakdown_transform(x))
						.ToList();
					// The outcome of the correction is judged only by comparing NetTotal again
					// below; totals are compared by exact decimal equality.
					fiscalDocument.TryBreakdownCorrecion(feesList);
				}
			}

            // ¡ después de haber terminado el breakdown correction !
			if (fiscalDocument.NetTotal != fraDTO.ImporteTotal) {
				// hay prgs que piensan que el total tiene que salir igual ;(
				return Error_DiscrepanciaTotales.ToResult<FiscalDocument>();
            }

			// Returns the factory's original result, whose Value is the same fiscalDocument
			// reference modified and calculated above.
			return fdRes;
		}
        // ------------------------------------------------------------------------
    	static TaxBreakdownItemDTO breakdown_transform(FraCoreInfo_DesgloseIva fci)
    	{
			// Copies each DTO breakdown field to its counterpart in the TaxSystem breakdown type,
			// with no conversion.
			var ier = new TaxBreakdownItemDTO() {
				TaxBase = fci.BaseImponible,
				TaxPercentage = fci.PorcentajeIVA,
				TaxFee = fci.CuotaIVA,
				SurchargePercentage = fci.PorcentajeRE,
				SurchargeFee = fci.CuotaRE,
			};
            return ier;
    	}

    }
}
