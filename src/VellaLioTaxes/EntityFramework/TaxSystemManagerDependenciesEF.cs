/*
 * Implements the Entity Framework storage used by the tax system manager. It reads or creates the
 * database identifier, loads or creates the chaining row for an installation and seller, adds tax
 * registries, and lists them with optional filters. All methods share one injected DbContext.
 * Chaining and list results are wrapped in context objects that keep that same DbContext, so
 * changes made through them are written when it saves. Every database method catches exceptions
 * and returns them as error Results instead of throwing.
 */
using VellaLio.Infrastructure;
using VellaLio.Taxes.Shared;
using VellaLio.Taxes.TaxSystem;
using Microsoft.EntityFrameworkCore;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Security.Cryptography.X509Certificates;

namespace VellaLio.Taxes.EntityFramework
{
    public class TaxSystemManagerDependenciesEF : ITaxSystemManagerDependencies
    {
        private readonly IDbContextTaxes _dbcontext;
        private readonly ICmdSerialization _cmdSerializer;

        public TaxSystemManagerDependenciesEF(IDbContextTaxes dbContext, ICmdSerialization cmdSerializer)
        {
            _dbcontext = dbContext;
            _cmdSerializer = cmdSerializer;
        }
        public ICmdSerialization Serialization => _cmdSerializer;

        public Result<string> DatabaseID_DB_LoadInitialize()
        {
            try
            {
                // The row with the lowest ID is taken as the current identifier, so extra rows
                // never change the result.
                var currentDatabaseID = _dbcontext.SetDatabaseID.OrderBy(m => m.ID).FirstOrDefault();

                if (currentDatabaseID != null)
                    return new ResultBuilder<string>(currentDatabaseID.Database_ID);

                // A new identifier is only created when the table is empty. It is saved at once so
                // later calls find it.
                var newDatabaseID = new DatabaseID { Database_ID = TaxSystemManager.CalculateNewDatabaseID() };
                _dbcontext.SetDatabaseID.Add(newDatabaseID);
                _dbcontext.SaveChanges();
                // The table is read again after saving rather than returning the new object
                // directly. If the read still finds nothing, the internal error below is returned.
                currentDatabaseID = _dbcontext.SetDatabaseID.OrderBy(m => m.ID).FirstOrDefault();

                if (currentDatabaseID != null)
                    return new ResultBuilder<string>(currentDatabaseID.Database_ID);

                return Message.NewInternalError("No se ha podido obtener el identificador de base de datos").ToResult<string>();
            }
            catch (Exception exc)
            {
                return Message.NewExceptionError("Error inicializando el identificador de base de datos", exc).ToResult<string>();
            }
        }

        public Result<IChainingInfoContext> ChainingInfo_DB_Load(string installationID, string sellerNIF)
        {
            try
            {
                // Installation and seller together pick the chaining row.
                var chainingInfo = _dbcontext.SetChaining.FirstOrDefault(m => m.InstallationID == installationID && m.SellerNIF == sellerNIF);

                if (chainingInfo == null)
                {
                    // A missing row starts with empty previous-document fields, a number of 0 and
                    // DateOnly.MinValue. This represents a chain with no earlier document.
                    chainingInfo = new Chaining { ID = 0, InstallationID = installationID, SellerNIF = sellerNIF, PreviousDocSeriesNumber = "", PreviousDocSeries = "", PreviousDocNumber = 0, PreviousDocIssueDate = DateOnly.MinValue, PreviousDocHash = "" };
                    // The new row is only added to the context, not saved. It is written when
                    // SaveChanges is later called on this DbContext, which the returned
                    // ChainingInfoContext also holds.
                    _dbcontext.SetChaining.Add(chainingInfo);
                }

                return new ResultBuilder<IChainingInfoContext>(new ChainingInfoContext(_dbcontext, chainingInfo));
            }
            catch (Exception exc)
            {
                return Message.NewExceptionError("Error incializando encadenamiento de información", exc).ToResult<IChainingInfoContext>();
            }
        }

        public Result TaxRegistry_DB_Add(TaxRegistry taxRegistry)
        {
            try
            {
                var entry = _dbcontext.SetTaxRegistry.Add(taxRegistry);
                // The registry is saved immediately, unlike the chaining row.
                _dbcontext.SaveChanges();

                return Result.OK_static;
            }
            catch (Exception exc)
            {
                return Message.NewExceptionError("Error guardando el registro de facturación ", exc).ToResult();
            }

        }


        public Result<ITaxRegistryListContext> TaxRegistry_DB_Load(bool tracking, string sellerNIF, bool? pending, TaxSendingMode? taxSendingMode, string ownerID, string serie, DateTime? fechaInicial, DateTime? fechaFinal, int ID_Exacto, string codigoRequerimiento, string installationID = null)
        {
            try
            {
                var set = _dbcontext.SetTaxRegistry.AsQueryable();

                // Without tracking, edits to the returned registries are not picked up by a later
                // SaveChanges.
                if (!tracking)
                    set = set.AsNoTracking();

                // A positive ID overrides every other filter. For example, an ID of 42 with a
                // seller NIF given returns only registry 42, whatever its seller.
                if (ID_Exacto > 0)
                {
                    set = set.Where(m => m.ID == ID_Exacto);
                }
                else
                {
                    // A null argument means that filter is not applied.
                    if (pending != null)
                        set = set.Where(m => m.Pending == pending);

                    if (taxSendingMode != null)
                        set = set.Where(m => m.TaxSendingMode == taxSendingMode);

                    if (ownerID != null)
                        set = set.Where(m => m.OwnerID == ownerID);

                    if (installationID != null)
                        set = set.Where(m => m.InstallationID == installationID);

                    if (sellerNIF != null)
                        set = set.Where(m => m.SellerNIF == sellerNIF);

                    if (serie != null)
                        set = set.Where(m => m.InvoiceSeries == serie);

                    // The date filter is used only when both bounds are given, and both ends are
                    // inclusive. With only a start date, no date filter is applied.
                    if (fechaInicial != null && fechaFinal != null)
                        set = set.Where(m => m.GenerationDateTime >= fechaInicial && m.GenerationDateTime <= fechaFinal);

                    if(codigoRequerimiento != null)
                        set = set.Where(m => m.RequirementCode == codigoRequerimiento);
                }

                // Results are returned in ascending ID order and loaded into memory before the
                // context wraps them.
                var lista = set.OrderBy(m => m.ID).ToList();

                return new ResultBuilder<ITaxRegistryListContext>(new TaxRegistryListContext(_dbcontext, lista));
            }
            catch (Exception exc)
            {
                return Message.NewExceptionError("Error listando registros de facturación ", exc).ToResult<ITaxRegistryListContext>();
            }
        }

        public void EventInfoToUI(List<string> events)
        {
        }
    }
}
