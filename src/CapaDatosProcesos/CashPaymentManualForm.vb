' Adds two private instance fields, a Boolean flag and a Decimal, to this partial class.
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil.zModTiposTPV
Imports Newtonsoft.Json

Partial Public Class CashPaymentManualForm
    Dim is_BeingIntro As Boolean
    Dim xImporte As Decimal
End Class
