/*
 * Supplies a driver version, parsed from a constant string unless that string holds a placeholder
 * token.
 */
using System;
namespace GALVONIA.WelraNor
{
    static class Versions
    {
        public static readonly Version DriverVersion = GetVersion();

        public const string CmcVersion = "2.25.9.0";

        public static Version GetVersion()
        {
            string cmcVersion = CmcVersion;
            if (cmcVersion.Contains("DRIVER_VERSION"))
            {
                // Falls back to the version of the assembly that defines System.Version.
                return typeof(Version).Assembly.GetName().Version;
            }
            else
            {
                // With the constant as shown, this parses to major 2, minor 25, build 9, revision
                // 0.
                return new Version(cmcVersion);
            }
        }
    }
}
