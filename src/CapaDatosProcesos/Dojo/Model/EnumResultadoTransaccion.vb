Namespace Dojo.Model

    ''' <summary>
    ''' A Dojo transaction's outcome, as RespuestaDojo.ResultadoOperacion reads it.
    ''' </summary>
    Public Enum EnumResultadoTransaccion
        OK
        KO
        Unknow
    End Enum

End Namespace
