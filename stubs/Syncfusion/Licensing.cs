// Stand-in for Syncfusion's licence registration (Syncfusion.Licensing), written from Back end's
// callers. The stand-in controls have no licensed features, so a registered key unlocks
// nothing and is not checked here: it is only kept as registered.
namespace Syncfusion.Licensing
{
    public static class SyncfusionLicenseProvider
    {
        private static string registeredKey;

        public static void RegisterLicense(string licenseKey)
        {
            registeredKey = licenseKey;
        }
    }
}
