/*
 * Payment method passed to ApplyPayment and Refund: a Tender code plus free text, sent to the
 * agent domain by reference.
 */
using System;

namespace PriraRex.BDPInterface
{
    public class TenderType : MarshalByRefObject
    {
        public enum Tender
        {
            /// <summary>
            /// Zero is the enum default, so an unset Type reads as Unspecified.
            /// </summary>
            Unspecified = 0,
            Cash = 1,
            CreditCard = 2,
            PrepaidCard = 3,
            Giftcard = 4,
            IssueGiftcard = 5,
            Loyalty = 6,
            Voucher = 7,
            IssueVoucher = 8,
            HotelTransfer = 9,
            TerminalTransfer = 10,
        };

        public Tender Type { get; set; }
        
        public String Description { get; set; }
    }
}
