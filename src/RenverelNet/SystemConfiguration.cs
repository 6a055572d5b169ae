// What BridgeHost.ApplyConfiguration (Program.cs) hands to the TaxSystemFacade and TaxSystemManagerDependencies
// reads: no file of Back end held it. Written from those callers.
using VellaLio.Taxes.SharedRenverelNet;

class SystemConfiguration
{
	public TimeProvider TimeProvider;
	public string Version;
	public string OwnerId;
	public string InstallationId;
	public ICmdTaxesNET TaxesNet;
	public bool FcrEnabled;
}
