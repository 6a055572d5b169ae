' Document types for a series, valued 0 to 6; an unset value reads as SimplifiedInvoices.
Namespace WebLink_Comandos_InOut
Public Enum EnumSerieDocumentType

  SimplifiedInvoices = 0
  CorrectiveInvoices = 1
  DeliveryNotes = 2
  InvoicesDeliveryNotes = 3
  HotelTransferDeliveryNotes = 4
  ZeroTicketsDeliveryNotes = 5
  ReplacementInvoice = 6

End Enum
End Namespace
