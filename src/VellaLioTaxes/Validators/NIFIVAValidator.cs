using System;
using VellaLio.Infrastructure;

namespace VellaLio.Taxes.Validators
{
    /// <summary>
    /// Validador de NIF-IVA: el pais debe ser de la UE y el identificador debe empezar por un codigo de pais valido.
    /// </summary>
    internal static class NIFIVAValidator
    {
        internal static Result Validate(String taxIdentificator, Country residenceCountry)
        {
            if (!residenceCountry.IsEuropeanUnion) return new ResultBuilder().Add(Resources.Error_PaisNoUE);

            if (taxIdentificator.Length < 2) return new ResultBuilder().Add(Resources.Error_LongitudIncorrectaNIF);

            //Los dos primeros caracteres son el codigo del pais
            if (Country.FromAlpha2ISO(taxIdentificator.Substring(0, 2)).Alpha2ISO == Country_Set.NONE.Alpha2ISO || Country.FromAlpha2ISO(taxIdentificator.Substring(0, 2)).Alpha2ISO != residenceCountry.Alpha2ISO) return new ResultBuilder().Add(Resources.Error_PaisNoCoincide);

            return NIFValidator.Validate(taxIdentificator.Substring(2), residenceCountry);
        }
    }
}
