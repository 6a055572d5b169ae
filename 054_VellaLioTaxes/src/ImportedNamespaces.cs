// Namespaces that files of 054 import (`using`) but from which they take no type that Back end holds
// (VeriFactu/VeriFactuValidator.cs, TaxRegion.Set.cs). Declared here so the imports resolve.
namespace VellaLio.Taxes.Ticketbai { }
namespace VellaLio.Infrastructure.Shared { }
