/*
 * Wraps a caller's list of tax event registries together with a context ID, so the list can be
 * saved through ICmdTaxesNET and later released. SaveChanges maps the whole list to DTOs and sends
 * it as one save command. It turns a non-ok error description or an exception into a failed
 * Result. Dispose hands the same list to a static cleaner, which disposes each element and empties
 * the list.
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
	//     Clase que representa el contexto de registros de eventos fiscales
	//     Sirve para acceder a los datos de eventos fiscales y persistirlos
	public class TaxEventRegistryListContext : ITaxEventRegistryListContext
	{

		#region Datos Miembro
		private ICmdTaxesNET _cmdTaxes;
		private string _contextID;
		/// <summary>
		/// This is the caller's own list, held by reference: the caller's edits are what gets
		/// saved, and disposal empties the caller's list too.
		/// </summary>
		private List<TaxEventRegistry> _list_ = null;

		/// <summary>
		/// Makes only the first Dispose call do any work.
		/// </summary>
		private bool disposedValue = false;
		#endregion Datos Miembro


		#region Constructor
		public TaxEventRegistryListContext(ICmdTaxesNET iCmdTaxesNET, string contextID, List<TaxEventRegistry> taxEventRegistryList)
		{
			_cmdTaxes = iCmdTaxesNET;
			_contextID = contextID;
			_list_ = taxEventRegistryList;
		}
		#endregion Constructor


		#region Public Properties

		public List<TaxEventRegistry> TaxEventRegistryList
		{
			get { return _list_; }
		}
		#endregion Public Properties


		#region Public Methods
		public Infrastructure.Result SaveChanges()
		{
			try
			{
				// The whole list is mapped and sent on every call, together with the context ID
				// that tells the remote side which context to save.
				var getRet = _cmdTaxes.TaxEventRegistry_DB_Save(new CmdTaxEventRegistry_DB_Save_IN() { ContextID = this._contextID, Lista = TaxRegistryMapper.ToEventRegistryDtoList(this._list_) });
				// When the pipe gave no reply, the client fills ErrorDescripcion with the
				// transport error, so that case also lands here as a user error.
				if (getRet.ErrorDescripcion != Res.ok)
					return Message.NewUserError(StringTable.GetString(28034), getRet.ErrorDescripcion).ToResult();
				// Retorno correcto
				return Infrastructure.Result.OK_static;
			}
			catch (Exception excepcion)
			{
				return Message.NewExceptionError(StringTable.GetString(28055), excepcion).ToResult();
			}
		}

		protected virtual void Dispose(bool disposing)
		{
            if (!this.disposedValue)
            {
                this.disposedValue = true;
                // The disposing flag is not read, so the elements are disposed and the list is
                // cleared on the first call whatever its value.
                TaxEventRegistryListCleaner.ClearAndDisposeTaxEventRegistries(this._list_);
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

static class TaxEventRegistryListCleaner
{
	/// <summary>
	/// Any exception is swallowed. If one element's Dispose throws, for example on a null entry,
	/// the later elements are skipped and the list stays uncleared.
	/// </summary>
	public static void ClearAndDisposeTaxEventRegistries(List<TaxEventRegistry> listTaxEvenRegistry)
	{
		if (listTaxEvenRegistry == null)
			return;

		try
		{
			listTaxEvenRegistry.ForEach((x) => x.Dispose());
			listTaxEvenRegistry.Clear();
		} 
		catch { }
	}

	public static void ClearAndDisposeTaxEventRegistryDtos(List<TaxEventRegistryDTO> listTaxEvenRegistryDTO)
	{
		if (listTaxEvenRegistryDTO == null)
			return;

		try
		{
			listTaxEvenRegistryDTO.ForEach((x) => x.Dispose());
			listTaxEvenRegistryDTO.Clear();
		}
		catch { }
	}
}
