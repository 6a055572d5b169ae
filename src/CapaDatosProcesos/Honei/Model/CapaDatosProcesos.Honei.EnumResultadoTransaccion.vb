' Transaction outcomes, numbered 0 to 4 from cancelled through completed.
Namespace Honei.Model

    <Serializable>
    Public Enum EnumResultadoTransaccion
        cancelled = 0
        timed_out = 1
        not_completed = 2
        declined = 3
        completed = 4
    End Enum

End Namespace
