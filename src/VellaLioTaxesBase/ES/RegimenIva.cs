/*
 * Maps each RegimenIvaID to a RegimenIva record that carries a description delegate, and exposes
 * that description as an extension on the ID. The static constructor of RegimenIva_Set collects
 * nineteen property-built records into a dictionary keyed by ID. UserDescription looks the ID up
 * there and returns an empty string when the lookup or the description call throws.
 */
using System;
using System.Collections.Generic;
using System.Linq;

namespace VellaLio.Taxes.ES
{
	/// <summary>
	/// Holds only an ID and a description delegate, with no tax classification, unlike
	/// OperacionIVA.
	/// </summary>
	public class RegimenIva
	{
		public RegimenIvaID RegimenIvaID;
		/// <summary>
		/// Invoked on every read, so callers get the string each time rather than a stored value;
		/// each record here returns a constant.
		/// </summary>
		public Func<string> Descripcion;
	}

	public static class RegimenIvaID_Extensions
	{
		/// <summary>
		/// Any exception, including an ID absent from the table or a null delegate, yields an empty
		/// string. Callers therefore cannot tell a missing entry from an empty description.
		/// </summary>
		public static string UserDescription(this VellaLio.Taxes.ES.RegimenIvaID regimenIvaID)
		{
			try
			{
				// The delegate is invoked inside the try, so a throwing description is also
				// caught.
				return RegimenIva_Set.RegimenesIVA[regimenIvaID].Descripcion();
			}
			catch { }
			return "";
		}
	}

	public static class RegimenIva_Set
	{
		/// <summary>
		/// Both fields reference the same dictionary; the read-only type only limits what code
		/// outside the assembly can do through it.
		/// </summary>
		public static readonly IReadOnlyDictionary<RegimenIvaID, RegimenIva> RegimenesIVA;
		internal static readonly Dictionary<RegimenIvaID, RegimenIva> _RegimenesIVA;
	
		/// <summary>
		/// Runs once before first member access. A duplicate RegimenIvaID makes ToDictionary throw
		/// and the type fails to initialize, after which UserDescription returns empty strings.
		/// </summary>
		static RegimenIva_Set()
		{
			// List order only decides insertion; the keys come from each record's RegimenIvaID,
			// not from its property name.
			_RegimenesIVA = new List<RegimenIva>()
			{
				RegimenIva_Set.T01_RegimenGeneral,
				RegimenIva_Set.T02_Exportacion,
				RegimenIva_Set.T03_BienesUsadosArteColeccion,
				RegimenIva_Set.T04_OroInversion,
				RegimenIva_Set.T05_AgenciasViaje,
				RegimenIva_Set.T06_EntidadesEnIVA_Avanzado,
				RegimenIva_Set.T07_CriterioCaja,
				RegimenIva_Set.T08_IPSI_IGIC,
				RegimenIva_Set.T09_AgenciasViaje2,
				RegimenIva_Set.T10_Honorarios,
				RegimenIva_Set.T11_ArrendamientoLocalNegocioConRetencion,
				RegimenIva_Set.T12_ArrendamientoLocalNegocioSinRetencion,
				RegimenIva_Set.T13_ArrendamientoLocalNegocioConSinRetencion,
				RegimenIva_Set.T14_PendienteDevengo1,
				RegimenIva_Set.T15_PendienteDevengo2,
				RegimenIva_Set.T19_RegimenEspecialAgriculturaGanaderiaPesca,
				
				RegimenIva_Set.T51_OperacionesEnRecargoDeEquivalencia,
				RegimenIva_Set.T52_OperacionesEnRegimenSimplificado,
				RegimenIva_Set.T53_NoEsEmpresarioProfesional,
			}.ToDictionary(x => x.RegimenIvaID);
		
			RegimenesIVA = _RegimenesIVA;
		}

		/// <summary>
		/// Every getter allocates a new record, so the dictionary holds the instances made at
		/// initialization and repeated reads of a property produce distinct objects.
		/// </summary>
		public static RegimenIva T01_RegimenGeneral
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T01_RegimenGeneral, Descripcion = () => "Operación de régimen general"};
			}
		}
		public static RegimenIva T02_Exportacion
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T02_Exportacion, Descripcion = () => "Exportación"};
			}
		}
		public static RegimenIva T03_BienesUsadosArteColeccion
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T03_BienesUsadosArteColeccion, Descripcion = () => "Bienes usados, objetos de arte, antigüedades y objetos de colección"};
			}
		}
		public static RegimenIva T04_OroInversion
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T04_OroInversion, Descripcion = () => "Régimen especial del oro de inversión"};
			}
		}
		public static RegimenIva T05_AgenciasViaje
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T05_AgenciasViaje, Descripcion = () => "Régimen especial de las agencias de viajes"};
			}
		}
		public static RegimenIva T06_EntidadesEnIVA_Avanzado
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T06_EntidadesEnIVA_Avanzado, Descripcion = () => "Régimen especial grupo de entidades en IVA (Nivel Avanzado)"};
			}
		}
		public static RegimenIva T07_CriterioCaja
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T07_CriterioCaja, Descripcion = () => "Régimen especial del criterio de caja"};
			}
		}
		public static RegimenIva T08_IPSI_IGIC
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T08_IPSI_IGIC, Descripcion = () => "Operaciones sujetas al IPSI  / IGIC"};
			}
		}
		public static RegimenIva T09_AgenciasViaje2
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T09_AgenciasViaje2, Descripcion = () => "Facturación de las prestaciones de servicios de agencias de viaje que actúan como mediadoras en nombre y por cuenta ajena"};
			}
		}
		public static RegimenIva T10_Honorarios
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T10_Honorarios, Descripcion = () => "Cobros por cuenta de terceros de honorarios profesionales o de derechos derivados de la propiedad industrial, de autor, etc."};
			}
		}
		public static RegimenIva T11_ArrendamientoLocalNegocioConRetencion
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T11_ArrendamientoLocalNegocioConRetencion, Descripcion = () => "Operaciones de arrendamiento de local de negocio sujetas a retención"};
			}
		}
		public static RegimenIva T12_ArrendamientoLocalNegocioSinRetencion
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T12_ArrendamientoLocalNegocioSinRetencion, Descripcion = () => "Operaciones de arrendamiento de local de negocio no  sujetos a retención"};
			}
		}
		public static RegimenIva T13_ArrendamientoLocalNegocioConSinRetencion
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T13_ArrendamientoLocalNegocioConSinRetencion, Descripcion = () => "Operaciones de arrendamiento de local de negocio sujetas y no sujetas a retención"};
			}
		}
		public static RegimenIva T14_PendienteDevengo1
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T14_PendienteDevengo1, Descripcion = () => "Factura con IVA pendiente de devengo en certificaciones de obra cuyo destinatario sea una Administración Pública"};
			}
		}
		public static RegimenIva T15_PendienteDevengo2
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T15_PendienteDevengo2, Descripcion = () => "Factura con IVA pendiente de devengo en operaciones de tracto sucesivo"};
			}
		}
		public static RegimenIva T19_RegimenEspecialAgriculturaGanaderiaPesca
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T19_RegimenEspecialAgriculturaGanaderiaPesca, Descripcion = () => "Régimen Especial de Agricultura, Ganadería y Pesca"};
			}
		}
		/// <summary>
		/// Entries from T51 onward sit after a blank line in the constructor list, but they are
		/// stored in the same dictionary with no different handling.
		/// </summary>
		public static RegimenIva T51_OperacionesEnRecargoDeEquivalencia
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T51_OperacionesEnRecargoDeEquivalencia, Descripcion = () => "Operaciones en Recargo de Equivalencia"};
			}
		}
		public static RegimenIva T52_OperacionesEnRegimenSimplificado
		{
			get
			{
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T52_OperacionesEnRegimenSimplificado, Descripcion = () => "Operaciones en Régimen Simplificado"};
			}
		}
		public static RegimenIva T53_NoEsEmpresarioProfesional
		{
			get
			{
				// A getter added after this one cannot be reached through RegimenesIVA unless it
				// is also listed in the static constructor.
				return new RegimenIva(){ RegimenIvaID = RegimenIvaID.T53_NoEsEmpresarioProfesional, Descripcion = () => "Sin consideración de empresario o profesional"};
			}
		}
	}
	
}
