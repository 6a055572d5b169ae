/*
 * Works like TaxEventRegistryListContext, but for tax registries. It holds the caller's list by
 * reference along with a context ID. SaveChanges sends every element as DTOs through
 * TaxRegistry_DB_Save and returns a failed Result on a non-ok description or an exception.
 * Dispose, through the static cleaner, disposes each element and clears the list.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using VellaLio.Taxes.TaxSystem;
using System;
using System.Collections.Generic;
using System.Text;


namespace VellaLio.Taxes.Renverel_Net
{
	// Summary:
	//     Clase que representa el contexto de registros fiscales
	//     Sirve para acceder a los datos fiscales y persistirlos
	public class TaxRegistryListContext : ITaxRegistryListContext
	{

		#region Datos Miembro
		private ICmdTaxesNET _cmdTaxes;
		private string _contextID;
		private List<TaxRegistry> _list_ = null;

		/// <summary>
		/// Guards Dispose so that repeated calls do nothing after the first.
		/// </summary>
		private bool disposedValue = false;
		#endregion Datos Miembro


		#region Constructor
		public TaxRegistryListContext(ICmdTaxesNET iCmdTaxesNET, string contextID, List<TaxRegistry> taxRegistryList)
		{
			_cmdTaxes = iCmdTaxesNET;
			_contextID = contextID;
			_list_ = taxRegistryList;
		}
		#endregion Constructor


		#region Public Properties

		public List<TaxRegistry> TaxRegistryList
		{
			get { return _list_; }
		}
		#endregion Public Properties


		#region Public Methods
		public Infrastructure.Result SaveChanges()
		{
			try
			{
				// A save sends the full list each time rather than only the changed entries.
				var getRet = _cmdTaxes.TaxRegistry_DB_Save(new CmdTaxRegistry_DB_Save_IN() { ContextID= this._contextID, Lista = TaxRegistryMapper.ToRegistryDtoList(this._list_) });
				// Any description other than Res.ok counts as failure, including the transport
				// error the client puts there when no reply came back.
				if (getRet.ErrorDescripcion != Res.ok)
					return Message.NewUserError(StringTable.GetString(28056), getRet.ErrorDescripcion).ToResult();
				// Retorno correcto
				return Infrastructure.Result.OK_static;
			}
			catch (Exception excepcion)
			{
				return Message.NewExceptionError(StringTable.GetString(28269), excepcion).ToResult();
			}
		}

		protected virtual void Dispose(bool disposing)
		{
            if (!this.disposedValue)
            {
                this.disposedValue = true;
                // After this call, TaxRegistryList still returns the same list object, which is
                // now empty.
                TaxRegistryListCleaner.ClearAndDisposeTaxRegistries(this._list_);
            }
        }

		public void Dispose()
		{
			// No cambie este código. Coloque el código de limpieza en el método 'Dispose(bool disposing)'
			Dispose(disposing: true);
			GC.SuppressFinalize(this);
		}
		#endregion Public Methods
	}
}

static class TaxRegistryListCleaner
{
	/// <summary>
	/// Exceptions are swallowed, so a throwing element stops the loop and leaves the list
	/// uncleared, without any error reaching the caller.
	/// </summary>
	public static void ClearAndDisposeTaxRegistries(List<TaxRegistry> listTaxRegistry)
	{
		if (listTaxRegistry == null)
			return;

		try
		{
			listTaxRegistry.ForEach((x) => x.Dispose());
			listTaxRegistry.Clear();
		} 
		catch { }
	}

	public static void ClearAndDisposeTaxRegistryDtos(List<TaxRegistryDTO> listTaxRegistryDTO)
	{
		if (listTaxRegistryDTO == null)
			return;

		try
		{
			listTaxRegistryDTO.ForEach((x) => x.Dispose());
			listTaxRegistryDTO.Clear();
		}
		catch { }
	}
}
