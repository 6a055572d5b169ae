''' <summary>
''' Recurrence periods from Daily = 1 to Custom = 7; no member is 0.
''' </summary>
Public Enum RecurrenceKind

    Daily = 1
    Weekly = 2
    Monthly = 3
    Quarterly = 4
    Yearly = 5
    Biannual = 6
    Custom = 7

End Enum
