/*
 * Chaining is a stored row that records, for one installation and seller NIF, the series, number,
 * issue date and hash of the previous document. ChainingInfoContext wraps one such row together
 * with the database context it came from. Its constructor copies the row into ChainingInfo only
 * when the row's ID is positive; otherwise ChainingInfo starts as null. Callers set or change
 * ChainingInfo and then call SaveChanges, which writes the values back onto the same row and saves
 * them through the context. Dispose clears the context reference and ChainingInfo, so SaveChanges
 * fails after disposal.
 */
namespace VellaLio.Taxes.EntityFramework
{
    using global::VellaLio.Infrastructure;
    using global::VellaLio.Taxes.TaxSystem;
    using global::System;

    public class Chaining
    {
        int _ID; public int ID { get => _ID; set => _ID = value; }
        public required string InstallationID { get => field; set => field = value; }
        public required string SellerNIF { get => field; set => field = value; }
        public required string PreviousDocSeriesNumber { get => field; set => field = value; }
        public required string PreviousDocSeries { get => field; set => field = value; }
        public required int PreviousDocNumber { get => field; set => field = value; }
        public required DateOnly PreviousDocIssueDate { get => field; set => field = value; }
        public required string PreviousDocHash { get => field; set => field = value; }
    }







    public class ChainingInfoContext : IChainingInfoContext, IDisposable
    {
        /// <summary>
        /// Not readonly because Dispose sets it to null.
        /// </summary>
        private IDbContextTaxes DbContext; // Hay que disponerlo explícitamente.
        /// <summary>
        /// SaveChanges copies ChainingInfo onto this same instance and then saves through
        /// DbContext, so it has to be the object that context loaded or attached.
        /// </summary>
        private readonly Chaining Entidad; // NO hay que disponerlo explícitamente.


        public string InstallationID { get => field; protected set => field = value; }
        public string SellerNIF { get => field; protected set => field = value; }
        public ChainingInfo? ChainingInfo { get => field; set => field = value; }



        public ChainingInfoContext(IDbContextTaxes dbContext, Chaining entidad)
        {
            DbContext = dbContext;
            Entidad = entidad;

            InstallationID = entidad.InstallationID;
            SellerNIF = entidad.SellerNIF;
            ChainingInfo = null;
            // An ID of zero or less leaves ChainingInfo null. For example, a new Chaining with ID
            // 0 gives null, and SaveChanges fails until a caller assigns ChainingInfo.
            if (entidad.ID > 0)
            {
                ChainingInfo = new ChainingInfo()
                {
                    PreviousDocSeriesNumber = entidad.PreviousDocSeriesNumber,
                    PreviousDocSeries = entidad.PreviousDocSeries,
                    PreviousDocNumber = entidad.PreviousDocNumber,
                    PreviousDocIssueDate = entidad.PreviousDocIssueDate,
                    PreviousDocHash = entidad.PreviousDocHash
                };
            }
        }





        // *** API pública ***

        public Result SaveChanges()
        {
            try
            {
                // This check runs first, so after Dispose, which nulls ChainingInfo, callers get
                // this error rather than the DbContext one.
                if (ChainingInfo == null) return Message.NewInternalError(Resources.Error_ChainingInfoNull).ToResult();

                IDbContextTaxes? dbContext = DbContext;

                if (dbContext == null) return Message.NewInternalError(Resources.Error_DbContext_NuloDispuesSaveChanges).ToResult();

                // Guardamos en la base de datos los cambios:
                Entidad.PreviousDocSeriesNumber = ChainingInfo.PreviousDocSeriesNumber;
                Entidad.PreviousDocSeries = ChainingInfo.PreviousDocSeries;
                Entidad.PreviousDocNumber = ChainingInfo.PreviousDocNumber;
                Entidad.PreviousDocIssueDate = ChainingInfo.PreviousDocIssueDate;
                Entidad.PreviousDocHash = ChainingInfo.PreviousDocHash;
                // Any exception from saving is caught below and returned as an error Result
                // instead of being thrown.
                DbContext.SaveChanges();

                return Result.OK_static;
            }
            catch (Exception ex)
            {
                return Message.NewExceptionError(Resources.Error_ChainingInfoContext, ex).ToResult();
            }
        }



        // *** DISPOSE ***

        private bool Disposed = false;
        protected virtual void Dispose(bool disposing)
        {
            // Repeated Dispose calls do nothing after the first.
            if (Disposed) return;
            if (disposing)
            {
                // The context is only released here; Dispose is not called on it.
                DbContext = null;
                this.InstallationID = "";
                this.SellerNIF = "";
                this.ChainingInfo = null;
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
