Partial Public MustInherit Class LoyaltyProviderBase

    Public MustOverride ReadOnly Property ProviderCode As String

    Public MustOverride ReadOnly Property ProviderKind As ProviderMode

    Public MustOverride ReadOnly Property SupportsRedeem As Boolean

    ''' <summary>
    ''' Returns three unnamed values that callers read as Item1, Item2 and Item3.
    ''' </summary>
    Public MustOverride Function ValidateCustomer(number As Integer, code As String, text As String) As (Boolean, CapaDatosProcesos.Loyalty.Models.Cliente, String)

    Public MustOverride Sub Reload()

    Public MustOverride ReadOnly Property RequiresCustomer As Boolean

    ''' <summary>
    ''' Default is 0, so an unset value reads as Default.
    ''' </summary>
    Public Enum ProviderMode As Integer
        [Default] = 0
        Pending = 1
        Completed = 2
        Failed = 3
    End Enum
End Class
