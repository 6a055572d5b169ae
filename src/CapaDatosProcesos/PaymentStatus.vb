Public Enum PaymentStatus
    ''' <summary>
    ''' The numbering has gaps (no 0, or 15 to 18), so a default value matches no member. Paid is
    ''' the captured state under the name the report lists use.
    ''' </summary>
    Pending = 1
    Authorized = 2
    Captured = 3
    Paid = Captured
    Voided = 4
    Cancelled = 5
    Refunded = 6
    Disputed = 7
    Expired = 8
    Failed = 9
    Deferred = 10
    OnAccount = 11
    PartiallyPaid = 12
    Invoiced = 13
    Transferred = 14
    Unknown = 19
End Enum
