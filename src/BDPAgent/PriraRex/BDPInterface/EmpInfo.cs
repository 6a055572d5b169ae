/*
 * Names, ids and job codes of the employee and the manager, attached to each employee-driven
 * record.
 */
namespace PriraRex.BDPInterface
{
    public class EmpInfo
    {
        public string EmpName { get; set; }
        public int EmpId { get; set; }
        public string EmpJobCode { get; set; }
        public string MgrName { get; set; }
        public int MgrId { get; set; }
        public string MgrJobCode { get; set; }
    }
}
