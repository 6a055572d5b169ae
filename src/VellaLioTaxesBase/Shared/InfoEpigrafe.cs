/*
 * Serializable holder of an Epigrafe with two amounts that default to zero.
 */
using System;

namespace VellaLio.Taxes.Shared
{
	[Serializable]
    public class InfoEpigrafe
    {
		public string Epigrafe { get; set; } = null;
		public decimal ImporteIngreso { get; set; } = 0;
		public decimal ImporteIngresoIRPF { get; set; } = 0;
	}
}
