' Declares a public class with Option Strict on, which forbids implicit narrowing conversions and
' late binding.
Option Strict On

Public Class TerminalesHoraFelizForm

End Class
