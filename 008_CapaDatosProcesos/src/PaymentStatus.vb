Public Enum PaymentStatus
    ''' <summary>
    ''' The numbering has gaps (no 0, 4, 10, 11 or 13 to 18), so a default value matches no member.
    ''' </summary>
    Pending = 1
    Authorized = 2
    Captured = 3
    Cancelled = 5
    Refunded = 6
    Disputed = 7
    Expired = 8
    Failed = 9
    [Partial] = 12
    Unknown = 19
End Enum
