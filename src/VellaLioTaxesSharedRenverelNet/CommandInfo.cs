/*
 * Holds the shared constants and helpers of the command protocol: the command ID strings sent as
 * the first line of each request, per-command timeouts, pipe and log naming, and a generator for
 * new database IDs. Everything is static, and the helpers keep no state between calls.
 */
using System.IO;

namespace VellaLio.Taxes.SharedRenverelNet
{
    public static class CommandInfo
    {
        /// <summary>
        /// Each ID is the header line that NamedPipeDuplexCMD looks up, with ordinary
        /// case-sensitive string equality, among the registered CmdFunction names, so a handler's
        /// Name must match this text exactly.
        /// </summary>
        public static string ID_ComandoRegistroAlta = "CmdRegistroAlta";
        public static string ID_ComandoConfig = "CmdConfig";
        public static string ID_ComandoCloudSync = "CmdCloudSync";
        public static string ID_ComandoEcho = "CmdEcho";
        public static string ID_ComandoFinalizar = "CmdFinalizar";
        public static string ID_ComandoProcess = "CmdProcess";
        public static string ID_ComandoRequerimiento = "CmdRequerimiento";
        public static string ID_ComandoRegistroEventos = "CmdRegistroEventos";

        /// <summary>
        /// Timeouts are written as seconds times 1000, the millisecond unit that
        /// EjecutaComandoRemoto's msTimeout takes; CloudSync allows 10 * 60 * 1000 = 600000 ms,
        /// while Echo allows only 500 ms.
        /// </summary>
        public static int Timeout_ComandoRegistroAlta = 15 * 1000;
        public static int Timeout_ComandoConfig = 15 * 1000;
        public static int Timeout_ComandoCloudSync = 10 * 60 * 1000;
        public static int Timeout_ComandoEcho = 500;
        public static int Timeout_ComandoFinalizar = 15 * 1000;
        public static int Timeout_ComandoProcess = 5 * 1000;

        public static string ID_ComandoDatabaseID = "CmdDatabaseID";
        public static string ID_ComandoChainingInfoGET = "CmdChainingInfoGET";
        public static string ID_ComandoChainingInfoSET = "CmdChainingInfoSET";
        public static string ID_ComandoTaxRegistry_DB_Add = "CmdTaxRegistry_DB_Add";
        public static string ID_ComandoTaxRegistry_DB_Load = "CmdTaxRegistry_DB_Load";
        public static string ID_ComandoTaxRegistry_DB_Save = "CmdTaxRegistry_DB_Save";

        public static string ID_ComandoUIEventInfo = "CmdUIEventInfo";
        public static string ID_ComandoChainingTaxEventInfoGET = "CmdChainingTaxEventInfoGET";
        public static string ID_ComandoChainingTaxEventInfoSET = "CmdChainingTaxEventInfoSET";
        public static string ID_ComandoTaxEventRegistry_DB_Add = "CmdTaxEventRegistry_DB_Add";
        public static string ID_ComandoTaxEventRegistry_DB_Load = "CmdTaxEventRegistry_DB_Load";
        public static string ID_ComandoTaxEventRegistry_DB_Save = "CmdTaxEventRegistry_DB_Save";

        public static string ID_ComandoSummary_DB_Load = "CmdSummary_DB_Load";

        public static int Timeout_ComandoDatabaseID = 5 * 1000;
        public static int Timeout_ComandoChainingInfoGET = 1 * 1000;
        public static int Timeout_ComandoChainingInfoSET = 1 * 1000;
        public static int Timeout_ComandoTaxRegistry_DB_Add = 1 * 1000;
        public static int Timeout_ComandoTaxRegistry_DB_Load = 10 * 1000;
        public static int Timeout_ComandoTaxRegistry_DB_Save = 10 * 1000;

        /// <summary>
        /// The two prefixes turn one base into two distinct names, one for each direction, so one
        /// side's server name can be the other side's client name.
        /// </summary>
        public static string PipeNetToOne(string pipeBase)
        {
            return "NetToOne-" + pipeBase;
        }
        public static string PipeOneToNet(string pipeBase)
        {
            return "OneToNet-" + pipeBase;
        }
        public static string LogPath(string sDirectory)
        {
            return Path.Combine(sDirectory, "ControlFiscalCORE.log");
        }

        /// <summary>
        /// Builds local time as yyMMddHHmmss, an underscore and the GUID as 32 hex digits without
        /// hyphens, 45 characters in all; IDs from the same century sort by creation second, and
        /// the GUID keeps IDs made in the same second apart.
        /// </summary>
        public static string CalculateNewDatabaseID()
        {
            var uniqueId = System.Guid.NewGuid().ToString("N");
            var dateTime = System.DateTime.Now.ToString("yyMMddHHmmss");
            string id = dateTime + "_" + uniqueId;

            return id;
        }
    }
}
