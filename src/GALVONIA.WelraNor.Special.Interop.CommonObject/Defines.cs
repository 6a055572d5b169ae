/*
 * Groups string constants for remoting object URIs and port settings. Because they are const,
 * their values are compiled into each assembly that references them, so changing one means
 * rebuilding every user.
 */
namespace GALVONIA.WelraNor.Special.Interop.CommonObject
{
    public class Defines
    {
        public const string REMOTING_SERVER_PORT = "340BC529055D4725BE4C91A1879A1B32";

        public const string HERMES_REMOTING_SERVER_URI = "GALVONIA_Hermes_Server.rem";
        public const string HERMES_REMOTING_CLIENT_PORT = "FCB55C07C12543638B179B3B402F3F0A";

        public const string CLASSIC_REMOTING_SERVER_URI = "GALVONIA_Classic_Server.rem";
        public const string CLASSIC_REMOTING_CLIENT_PORT = "6B87409609B74998A1C4FAC2E9A7C59A";

        public const string SERVER_URI = "GALVONIA_Server.rem";
    }
}
