' Declares a class whose only state is a private PrinterSettings field.
Imports CapaDatos.ModCreacionRecursos
Imports CapaUtil
Imports System.Drawing.Printing

Public Class PrintTestForm

    Private printerSettings As PrinterSettings

End Class
