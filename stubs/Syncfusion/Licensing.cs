// Stand-in for Syncfusion's licence registration (the library isn't served): the key a program
// registers is kept; nothing here checks or grants a licence.
namespace Syncfusion.Licensing
{
    public static class SyncfusionLicenseProvider
    {
        /// <summary>The last key registered.</summary>
        public static string LicenseKey { get; private set; }

        public static void RegisterLicense(string licenseKey)
        {
            LicenseKey = licenseKey;
        }
    }
}
