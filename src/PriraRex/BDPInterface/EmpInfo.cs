/*
 * Employee and manager identity sent with most uploader calls. It crosses to the agent domain by
 * reference, and its ToString feeds the debug log lines.
 */
using System;

namespace PriraRex.BDPInterface
{
    public class EmpInfo : MarshalByRefObject
    {
        public string EmpName { get; set; }
        public int EmpId { get; set; }
        public string EmpJobCode { get; set; }
        public string MgrName { get; set; }
        public int MgrId { get; set; }
        public string MgrJobCode { get; set; }

        public override string ToString()
        {
            return String.Format("{{ Employee: {0} ({1}, code: {2}), Manager: {3} ({4}, code: {5}) }}",
                EmpName, EmpId, EmpJobCode, MgrName, MgrId, MgrJobCode);
        }
    }
}
