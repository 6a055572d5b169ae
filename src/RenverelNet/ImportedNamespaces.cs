// Namespaces that files of RenverelNet import (`using`) but from which they take no type that Back end holds
// (TaxesRemoteCommandClient.cs). Declared here so the imports resolve.
namespace VellaLio.Taxes.SharedRenverelNet.Extensions { }
