' Declares a public class with no members here, compiled with Option Strict, which rejects
' implicit narrowing conversions and late binding.
Option Strict On
Imports CapaUtil
Imports CapaDatos.Selecciones

Public Class BavelConfigForm

End Class
