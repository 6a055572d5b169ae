' Picks which alternative code is used on import or export; BuyAndSellCode (3) is BuyCode (1) plus
' SellCode (2).
Namespace WebLink_Comandos_InOut
Public Enum EnumImportExportAlternativeCode

  BuyCode = 1
  SellCode = 2
  BuyAndSellCode = 3

End Enum
End Namespace
