/*
 * Reasons a cash-drawer opening can carry; 0, the default value, is Unspecified.
 */
namespace BDPAgent.BDPInterface
{
    public enum DrawerOpeningReason
    {
        Unspecified = 0,
        CheckPayment = 1,
        GenericOpen = 2,
        Withdrawal = 3,
        MoneyCheck = 4,
        OtherPayment = 5
    }
}
