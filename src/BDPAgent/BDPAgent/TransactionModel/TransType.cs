/*
 * Numeric type tags stored in every record, numbered from 1 in declaration order. The serializer
 * writes the numbers, so inserting or reordering members changes what existing log lines mean.
 */
namespace BDPAgent.TransactionModel
{
    public enum TransType
    {
        EndOfDay = 1,
        OpenTableCheck,
        AddUpdateItems,
        RemoveItems,
        ApplyPriceModification,
        RemovePriceModification,
        TransferItems,
        SplitCheck,
        DiscardCheck,
        FinalizeCheck,
        PrintCheck,
        ApplyPayment,
        Withdrawal,
        OpenDrawer,
        CloseTable,
        Refund,
        Custom,
        ClockIn,
        ClockOut,
        StartOfDay
    }
}
