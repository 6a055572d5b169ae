/*
 * Adds a Validate method to SellerInfo that rejects a scheduled switch from VeriFactu to
 * NoVeriFactu unless its transition date falls on 1 January.
 */
using VellaLio.Infrastructure;

using static VellaLio.Taxes.Resources;

namespace VellaLio.Taxes.VeriFactu;

internal static class SellerInfoExt
{
    extension(SellerInfo @this)
    {
        /// <summary>
        /// Valida que la fecha de transición (si existe) es un 1 de enero
        /// </summary>
        public Result Validate()
        {
            // Any other combination falls through to OK, including an inactive transition, a
            // current mode other than VeriFactu, or a different target mode.
            if (@this.TransitionActive)
            {
                if (@this.TaxSendingMode == TaxSendingMode.VeriFactu)
                {
                    if (@this.TransitionTo == TaxSendingMode.NoVeriFactu)
                    {
                        // Only month and day are checked, so the year is free: 1 January of any
                        // year passes, while 2 January or 1 February returns the error.
                        if ((@this.TransitionDate.Month != 1) || (@this.TransitionDate.Day != 1))
                        {
                            return Error_VeriFactuTransitionDate.ToResult();
                        }
                    }
                }
            }

            return Result.OK_static;
        }
    }
}
