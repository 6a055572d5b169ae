''' <summary>
''' Receipt kinds: sale, return or voucher; Sale is 0, the default.
''' </summary>
Public Enum ReceiptKind2

    Sale = 0
    [Return] = 1
    Voucher = 2

End Enum
