/*
 * Normalises a tax identifier and checks it with the NIF or NIF-IVA validator, chosen by document
 * type. On success it returns the cleaned identifier; otherwise it returns the validator's errors.
 * A Spanish residence keeps hyphens and dots, while other countries have them removed.
 */
using System;
using VellaLio.Infrastructure;

namespace VellaLio.Taxes.Validators
{
    /// <summary>
    /// Validador que por defecto intenta aplicar el adecuado en funcion del tipo de documento. 
    /// </summary>
    public static class GeneralTaxValidator
    {
        public static Result<String> Validate(String taxIdentificator, Country residenceCountry, IdDocumentTypeID IdDocumentTypeID)
        {
            // Null, empty or whitespace-only input fails at once with the NIF length error, before
            // any normalisation.
            if (string.IsNullOrWhiteSpace(taxIdentificator)) return new ResultBuilder<string>().Add(Resources.Error_LongitudIncorrectaNIF);


            // Residence is compared by two-letter ISO code, so any Country with Spain's code takes
            // the Spanish branch.
            bool isSpanish = residenceCountry.Alpha2ISO == Country_Set.SPAIN.Alpha2ISO;
            if (!isSpanish)
            {
                //Quitamos los espacos en blanco y los guiones y comprobamos
                var formatedTaxIdentificator = taxIdentificator.Trim().ToUpper().Replace(" ", "").Replace("-", "").Replace(".", "");

                // For example, " es-12.345.678 x" becomes "ES12345678X".
                var nif = formatedTaxIdentificator;

                Result res = Result.OK_static;

                // Any other document type matches no case, so res stays OK and the normalised
                // string is returned unchecked.
                switch (IdDocumentTypeID)
                {
                    case IdDocumentTypeID.NIF: res = NIFValidator.Validate(nif, residenceCountry); break;
                    case IdDocumentTypeID.NIF_IVA: res = NIFIVAValidator.Validate(nif, residenceCountry); break;
                }

                // On failure, the validator's Result is added to a string-typed builder that holds
                // no value.
                if (res.IsOK)
                    return new ResultBuilder<string>(nif);
                else
                    return new ResultBuilder<string>().Add(res);
            }
            else
            {
                //Quitamos los espacios en blanco y comprobamos
                var formatedTaxIdentificator = taxIdentificator.Trim().ToUpper().Replace(" ", "");

                //Y separamos en base al formato de cada caso.
                var nif = formatedTaxIdentificator;

                // Only spaces are removed here, so " 12345678-z " becomes "12345678-Z" and the
                // hyphen reaches the validator.
                Result res = Result.OK_static;

                switch (IdDocumentTypeID)
                {
                    case IdDocumentTypeID.NIF: res = NIFValidator.Validate(nif, residenceCountry); break;
                    case IdDocumentTypeID.NIF_IVA: res = NIFIVAValidator.Validate(nif, residenceCountry); break;
                }

                if (res.IsOK)
                    return new ResultBuilder<string>(nif);
                else
                    return new ResultBuilder<string>().Add(res);
            }
        }
    }
}
