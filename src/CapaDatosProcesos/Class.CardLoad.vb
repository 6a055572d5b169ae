' Declares two holders of private fields; WalletContext keeps wallet, client and first-use
' discount models as read-only references.
Imports System.Numerics
Imports VellaLio.DominioCustomerAndFood.WalletsV1

Public Class WalletContext
    Private ReadOnly wallet As WalletModels.WalletDetails
    Private ReadOnly client As WalletModels.WalletClientInfo
    Private ReadOnly discount As WalletModels.DiscountFirstUse
End Class

Public Class ConnectionSettings
    Private pistas As String
    Private valor As String
    Private activo As Boolean
End Class
