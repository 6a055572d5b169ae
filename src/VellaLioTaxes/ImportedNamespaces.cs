// Namespaces that files of VellaLioTaxes import (`using`) but from which they take no type that Back end holds
// (VeriFactu/VeriFactuValidator.cs, TaxRegion.Set.cs, TicketBAI/LROE_Bizkaia/AppendHeaderBizkaia_JSON.cs). Declared here so the imports resolve.
namespace VellaLio.Taxes.Ticketbai { }
namespace VellaLio.Infrastructure.Shared { }
namespace VellaLio.Taxes.Entities { }
namespace VellaLio.Taxes.Entities.FinancialDocuments { }
namespace VellaLio.Taxes.Entities.FinancialDocuments.Etiquetas { }
namespace VellaLio.Taxes.Properties { }
namespace VellaLio.Taxes.Test { }
namespace VellaLio.Taxes.VeriFactu.Firma { }
namespace VellaLio.Infrastructure.EFCore.Mapping { }
namespace VellaLio.Documents.TicketBAI.LROE_Bizkaia { }
