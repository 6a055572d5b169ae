/*
 * Maps each ModoOperacionIvaID to an OperacionIVA record that holds its tax treatment and
 * description, and exposes lookups as extension methods on the mode. A static constructor builds
 * one dictionary from thirteen property getters. The extension methods index that dictionary and
 * fall back to fixed defaults when the lookup or the description call throws. OperacionIVA
 * classifies a record from its TipoOperacionIvaID alone, and GetClientConfigList filters the
 * dictionary with that classification.
 */
using VellaLio.Taxes.ES;
using System.Collections.Generic;
using System.Linq;

namespace VellaLio.Taxes.ES
{
	/// <summary>
	/// Every method swallows any exception. A mode missing from the table therefore reads as
	/// SujetaNoExenta, not exempt, not zero-rated and with an empty description. These defaults
	/// agree with each other, since OperacionIVA gives false for both checks on SujetaNoExenta.
	/// </summary>
	public static class ModoOperacionIvaID_Extensions
	{
		public static TipoOperacionIvaID TipoOperacionIvaID(this VellaLio.Taxes.ES.ModoOperacionIvaID modoOperacionIvaID)
		{
			try
			{
				// Indexing the dictionary throws KeyNotFoundException for an absent mode, and the
				// empty catch turns that into the fallback below.
				return VellaLio.Taxes.ES.OperacionIVA_Set.OperacionesIVA[modoOperacionIvaID].TipoOperacionIvaID;
			} catch {}
			return VellaLio.Taxes.ES.TipoOperacionIvaID.SujetaNoExenta;
		}

		public static bool IsExemption(this VellaLio.Taxes.ES.ModoOperacionIvaID modoOperacionIvaID)
		{
			try
			{
				return VellaLio.Taxes.ES.OperacionIVA_Set.OperacionesIVA[modoOperacionIvaID].IsExemption();
			} catch {};
			return false;
		}

		public static bool HasZeroTaxPercentage(this VellaLio.Taxes.ES.ModoOperacionIvaID modoOperacionIvaID)
		{
			try
			{
				return VellaLio.Taxes.ES.OperacionIVA_Set.OperacionesIVA[modoOperacionIvaID].HasZeroTaxPercentage();
			} catch {};
			return false;
		}
		
		public static string UserDescription(this VellaLio.Taxes.ES.ModoOperacionIvaID modoOperacionIvaID)
		{
			try
			{
				// The catch also covers a Descripcion delegate that is null or throws, returning
				// an empty string instead.
				return VellaLio.Taxes.ES.OperacionIVA_Set.OperacionesIVA[modoOperacionIvaID].Descripcion();
			} catch {}
			return "";
		}
	}
}





namespace VellaLio.Taxes.ES
{
	public class OperacionIVA
	{
		/// <summary>
		/// This is the key under which OperacionIVA_Set stores the record, so it must be unique
		/// across the table.
		/// </summary>
		public ModoOperacionIvaID ModoOperacionIvaID;       
		/// <summary>
		/// This is the only input to the three classification methods below.
		/// </summary>
		public TipoOperacionIvaID TipoOperacionIvaID;     
		public System.Func<string> Descripcion;

		/// <summary>
		/// True only for SujetaExenta, so NoSujeta and SujetaNoExentaInversionSujetoPasivo records
		/// both count as not exempt.
		/// </summary>
		public bool IsExemption()
		{
			return TipoOperacionIvaID == TipoOperacionIvaID.SujetaExenta;
		}

		/// <summary>
		/// True for every type except SujetaNoExenta: T50, with
		/// SujetaNoExentaInversionSujetoPasivo, gives true, and T00 gives false.
		/// </summary>
		public bool HasZeroTaxPercentage()
		{
			return TipoOperacionIvaID != TipoOperacionIvaID.SujetaNoExenta;
		}
		/// <summary>
		/// Uses the same test as HasZeroTaxPercentage, but editing one does not change the other.
		/// </summary>
		public bool IsClientConfig()
		{
			return TipoOperacionIvaID != TipoOperacionIvaID.SujetaNoExenta;
		}
	}
	public static class OperacionIVA_Set
	{
		public static readonly IReadOnlyDictionary<ModoOperacionIvaID, OperacionIVA> OperacionesIVA;
		/// <summary>
		/// _OperacionesIVA and OperacionesIVA reference one dictionary object, so changes made
		/// through the internal field show through the read-only view.
		/// </summary>
		internal static readonly Dictionary<ModoOperacionIvaID, OperacionIVA> _OperacionesIVA;
	
		/// <summary>
		/// Runs once before first use. ToDictionary throws on a duplicate ModoOperacionIvaID, which
		/// makes initialization of the whole class fail.
		/// </summary>
		static OperacionIVA_Set()
		{
			_OperacionesIVA = new List<OperacionIVA>()
			{
				OperacionIVA_Set.T00_NoExentaSinInversionSujetoPasivo,
				OperacionIVA_Set.T50_NoExentaConInversionSujetoPasivo,
			
				OperacionIVA_Set.T01_ExentaPorArt20,
				OperacionIVA_Set.T02_ExentaPorArt21,
				OperacionIVA_Set.T03_ExentaPorArt22,
				OperacionIVA_Set.T04_ExentaPorArt23,
				OperacionIVA_Set.T05_ExentaPorArt24,
				OperacionIVA_Set.T06_ExentaPorArt25,
				OperacionIVA_Set.T30_ExentaPorOtros,

				OperacionIVA_Set.T1001_NoSujetaOT,
				OperacionIVA_Set.T1002_NoSujetaRL,
				OperacionIVA_Set.T1003_NoSujetaVT,
				OperacionIVA_Set.T1004_NoSujetaIE


			
			}.ToDictionary(x => x.ModoOperacionIvaID);
		
			OperacionesIVA = _OperacionesIVA;
		}

		/// <summary>
		/// Of the thirteen entries only T00 is SujetaNoExenta, so this returns the other twelve. It
		/// builds a new list on each call, in the dictionary's unspecified enumeration order.
		/// </summary>
		public static List<OperacionIVA> GetClientConfigList()
		{
			return _OperacionesIVA.Values.Where(x => x.IsClientConfig()).ToList();
		}


		/// <summary>
		/// Each getter builds a new instance per call. The dictionary keeps the objects made during
		/// static construction, and later reads of the property return separate copies.
		/// </summary>
		public static OperacionIVA T00_NoExentaSinInversionSujetoPasivo
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T00_NoExentaSinInversionSujetoPasivo, TipoOperacionIvaID = TipoOperacionIvaID.SujetaNoExenta, Descripcion = () => "No Exenta - Sin inversion sujeto pasivo"};
			}
		}



		public static OperacionIVA T50_NoExentaConInversionSujetoPasivo
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T50_NoExentaConInversionSujetoPasivo, TipoOperacionIvaID = TipoOperacionIvaID.SujetaNoExentaInversionSujetoPasivo, Descripcion = () => "No Exenta - Con Inversion sujeto pasivo"};
			}
		}

		//ExentaPorArt20
		public static OperacionIVA T01_ExentaPorArt20
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T01_ExentaPorArt20, TipoOperacionIvaID = TipoOperacionIvaID.SujetaExenta, Descripcion = () => "Art. 20. Exenciones en operaciones interiores"};
			}
		}

		public static OperacionIVA T02_ExentaPorArt21
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T02_ExentaPorArt21, TipoOperacionIvaID = TipoOperacionIvaID.SujetaExenta, Descripcion = () =>  "Art. 21. Exenciones en las exportaciones de bienes"};
			}
		}

		public static OperacionIVA T03_ExentaPorArt22
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T03_ExentaPorArt22, TipoOperacionIvaID = TipoOperacionIvaID.SujetaExenta, Descripcion = () =>  "Art. 22. Exenciones en las operaciones asimiladas a las exportaciones"};
			}
		}

		public static OperacionIVA T04_ExentaPorArt23
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T04_ExentaPorArt23, TipoOperacionIvaID = TipoOperacionIvaID.SujetaExenta, Descripcion = () =>  "Art. 23. Exenciones relativas a las zonas francas, depósitos  francos y otros depósito"};
			}
		}

		//ExentaPorArt24
		public static OperacionIVA T05_ExentaPorArt24
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T05_ExentaPorArt24, TipoOperacionIvaID = TipoOperacionIvaID.SujetaExenta, Descripcion = () =>  "Art. 24. Exenciones relativas a regímenes aduaneros y fiscales"};
			}
		}

		//ExentaPorArt25
		public static OperacionIVA T06_ExentaPorArt25
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T06_ExentaPorArt25, TipoOperacionIvaID = TipoOperacionIvaID.SujetaExenta, Descripcion = () =>  "Art. 25. Exenciones en las entregas de bienes destinados a otro Estado miembro"};
			}
		}

		//Exenta por otras causas
		public static OperacionIVA T30_ExentaPorOtros
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T30_ExentaPorOtros, TipoOperacionIvaID = TipoOperacionIvaID.SujetaExenta, Descripcion = () =>  "Exenta por otros motivos"};
			}
		}

		//No sujeta
		public static OperacionIVA T1001_NoSujetaOT
		{
			// NoSujeta entries count as zero-rated and client-configurable, but not as exemptions.
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T1001_NoSujetaOT, TipoOperacionIvaID = TipoOperacionIvaID.NoSujeta, Descripcion = () =>  "No sujeta OT - No sujeto art. 7,14, Otros"};
			}
		}

		//No sujeta
		public static OperacionIVA T1002_NoSujetaRL
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T1002_NoSujetaRL, TipoOperacionIvaID = TipoOperacionIvaID.NoSujeta, Descripcion = () =>  "No Sujeta RL – No sujeto por reglas de localización"}; //No sujeta RL: No sujeto por reglas de localización
			}
		}


		//No sujeta
		public static OperacionIVA T1003_NoSujetaVT
		{
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T1003_NoSujetaVT, TipoOperacionIvaID = TipoOperacionIvaID.NoSujeta, Descripcion = () =>  "VT - No sujeto, ventas realizadas por cuenta de terceros"}; //No sujeta VT: No sujeto, ventas realizadas por cuenta de terceros
			}
		}



		//No sujeta
		public static OperacionIVA T1004_NoSujetaIE
		{
			// An entry added here must also be listed in the static constructor, or lookups by its
			// mode fall back to the defaults.
			get
			{
				return new OperacionIVA(){ ModoOperacionIvaID = ModoOperacionIvaID.T1004_NoSujetaIE, TipoOperacionIvaID = TipoOperacionIvaID.NoSujeta, Descripcion = () =>  "IE – No sujeto en el TAI por reglas de localización, pero repercute impuesto extranjero, IPS/IGIC o IVA de otro estado miembro UE"}; //No sujeta IE: No sujeto por reglas de localización, pero repercute impuesto extranjero, IPS/IGIC o IVA de otro estado miembro UE
			}
		}		

	}
}
