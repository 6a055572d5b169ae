' Declares a class holding only an integer constant and a Boolean flag.
Imports System.Data.Common
Imports CapaUtil

Public Class UnitEntryForm

    Private Const RADIO_BORDE_FORMULARIO As Integer = 2
    Private _LogoFormularioYaCargado As Boolean
End Class
