' Declares PriceModificationForm with a single private field that references a zFormTeclado.
Imports CapaUtil
Imports CapaDatos
Imports CapaRecursos
Imports CapaUtil.Utilidades

Public Class PriceModificationForm

    Private keyboardForm As zFormTeclado

End Class
