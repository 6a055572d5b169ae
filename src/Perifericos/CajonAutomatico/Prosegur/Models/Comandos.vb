Namespace CajonAutomatico.Prosegur.Models
    ''' <summary>
    ''' The commands sent to the cash machine's middleware, one per endpoint in Constants; used to
    ''' word a result code for the command that gave it.
    ''' </summary>
    Public Enum Comandos
        Auth
        Sale
        Dispense
        Refund
        CancelSale
    End Enum
End Namespace
