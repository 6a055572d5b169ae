' Declares private string, byte-array and Boolean state shared across this partial form class.
Imports CapaDatos_Gestion.gestion

Partial Public Class FingerprintEnrollForm
    Private lds As String
    Private ldt As Byte()
    Private Pregunta As Boolean
End Class
