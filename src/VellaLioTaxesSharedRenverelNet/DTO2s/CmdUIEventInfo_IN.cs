using System.Collections.Generic;

namespace VellaLio.Taxes.SharedRenverelNet.DTO2s
{
    public class CmdUIEventInfo_IN
    {
        /// <summary>
        /// Cada elemento:
        /// a) SellerNIF" + "|" + "InfoWidget" + "|" + "Nivel" + "|" + "Mensaje
        /// 
        /// VALORES PARA NIVEL:
        ///     DEBUG   = 0,
        ///     INFO    = 1,
        ///     WARN    = 2,
        ///     ERROR   = 3,
        ///     FATAL   = 4
        /// </summary>
        public List<string> EventInfoList;
    }
}
