using VellaLio.Infrastructure;
using VellaLio.Taxes.ES;


namespace VellaLio.Taxes.InfoExtractors
{
    public class TaxIdentificatorInfo
    {
        public required string Normalized_TaxIdentificator; // NIF normalizado en el mismo formato que se aceptará en el Verifactu

        public required Country ResidenceCountry; // Pais de residencia del individuo.

        public required InvoiceIssuerType InvoiceIssuerType; /* Tipos de identificadores en Verifactu: 01 = NIF-IVA, 02 = IDOtro, 03 = NIF-VAT, 04 = Pasaporte,
                                                                05 = Documento oficial de identificación expedido por el país o territorio de residenci,
                                                                06 = Certificado de residencia, 07 = Otro documento probatorio. */
        public required IdDocumentTypeID IdDocumentTypeID; // Este campo es obligatorio si el tipo de Id es uno de los de la serie 02 a 07. Indica el documento de identificación aportado.
    }



    public class TaxIdentificatorInfoExtractor
    {
        // Si el taxIdentificator (NIF, NIE, CIF normalizado) es incorrecto o no se puede extraer información de él, devuelve un error.
        public static Result<TaxIdentificatorInfo> TryGetInfo(string taxIdentificator)
        {
            if (string.IsNullOrWhiteSpace(taxIdentificator)) return new ResultBuilder<TaxIdentificatorInfo>().Add(Resources.Error_NoSeHaPodidoExtraerInfo);
            var resultadoValidacionNIF = NIF.Factory(taxIdentificator);
            if (resultadoValidacionNIF.IsOK) return new ResultBuilder<TaxIdentificatorInfo>(
                new TaxIdentificatorInfo
                {
                    Normalized_TaxIdentificator = resultadoValidacionNIF.Value.NIF_Normalizado,
                    InvoiceIssuerType = resultadoValidacionNIF.Value.TipoNIF,
                    IdDocumentTypeID = IdDocumentTypeID.NONE,
                    ResidenceCountry = Country_Set.ES
                });

            string NIF_normalizado = taxIdentificator.Trim().ToUpper().Replace("-", "").Replace(".", "").Replace(",", "");

            if (NIF_normalizado.Length <= 2) return new ResultBuilder<TaxIdentificatorInfo>().Add(Resources.Error_NoSeHaPodidoExtraerInfo);

            Country pais = Country.FromAlpha2ISO(NIF_normalizado.Substring(0, 2)); // Alpha2ISO es la codificación del website ISO ("ES")

            if (pais.NumericISO == Country_Set.NONE.NumericISO) return new ResultBuilder<TaxIdentificatorInfo>().Add(Resources.Error_NoSeHaPodidoExtraerInfo);

            if (pais.NumericISO == Country_Set.ES.NumericISO) // Se valida como un NIF, NIE o CIF español
            {
                var resultadoValidacionNIF2 = NIF.Factory(NIF_normalizado.Substring(2));

                if (resultadoValidacionNIF2.IsOK) return new ResultBuilder<TaxIdentificatorInfo>(
                    new TaxIdentificatorInfo
                    {
                        Normalized_TaxIdentificator = NIF_normalizado,
                        InvoiceIssuerType = resultadoValidacionNIF2.Value.TipoNIF,
                        IdDocumentTypeID = IdDocumentTypeID.NIF_IVA,
                        ResidenceCountry = Country_Set.ES
                    });
                else return new ResultBuilder<TaxIdentificatorInfo>().Add(Resources.Error_NoSeHaPodidoExtraerInfo);
            }

            // Otro pais
            if (VatID.Factory(NIF_normalizado, pais).IsOK) return new ResultBuilder<TaxIdentificatorInfo>(
                new TaxIdentificatorInfo
                {
                    Normalized_TaxIdentificator = NIF_normalizado,
                    InvoiceIssuerType = InvoiceIssuerType.NIF,
                    IdDocumentTypeID = IdDocumentTypeID.NIF_IVA,
                    ResidenceCountry = pais
                });
            else return new ResultBuilder<TaxIdentificatorInfo>().Add(Resources.Error_NoSeHaPodidoExtraerInfo);
        }
    }


}
