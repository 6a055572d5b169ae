/*
 * Pairs a database context with a caller-supplied list of TaxRegistry objects. SaveChanges
 * persists, through the context, whatever changes those registries carry. Dispose disposes each
 * registry, empties the list and releases the context, so a later SaveChanges returns an internal
 * error.
 */
namespace VellaLio.Taxes.EntityFramework
{
    using global::VellaLio.Infrastructure;
    using global::VellaLio.Taxes.TaxSystem;
    using global::System;
    using global::System.Collections.Generic;

    public class TaxRegistryListContext : ITaxRegistryListContext, IDisposable
    {
        private IDbContextTaxes DbContext; // Hay que disponerlo explícitamente.

        public TaxRegistryListContext(IDbContextTaxes dbContext, List<TaxRegistry> taxRegistryList)
        {
            DbContext = dbContext;
            TaxRegistryList = taxRegistryList;
        }

        public List<TaxRegistry>? TaxRegistryList { get => field; protected set => field = value; }



        // *** API pública ***

        public Result SaveChanges()
        {
            try
            {
                // The context is null only after Dispose.
                if (DbContext == null) return Message.NewInternalError(Resources.Error_DbContext_NuloDispuesSaveChanges).ToResult();

                DbContext.SaveChanges();

                return Result.OK_static;
            }
            catch (Exception ex)
            {
                return Message.NewExceptionError(Resources.Error_TaxRegistryListContext_SaveChanges, ex).ToResult();
            }
        }




        // *** DISPOSE ***

        private bool Disposed = false;
        protected virtual void Dispose(bool disposing)
        {
            if (Disposed) return;
            if (disposing)
            {
                // The context is released without being disposed.
                DbContext = null;
                // The list is the same instance passed to the constructor, so disposing its items
                // and clearing it also affects the caller's list.
                if (TaxRegistryList != null) TaxRegistryList.ForEach(x => x.Dispose());
                TaxRegistryList?.Clear();
                TaxRegistryList = null;
            }
            Disposed = true;
        }

        public void Dispose()
        {
            Dispose(true);
            GC.SuppressFinalize(this); // Es necesario según el estándar, y no puede haber código después de esto.
        }
    }
}
