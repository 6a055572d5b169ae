' Declares a form built on FormBaseVisualConPie that holds a decimal total, a
' VistaGastosSEPADataTable and one boolean flag.
Imports CapaDatos.DsGastosTableAdapters
Imports CapaLogicaComunicaciones
Imports CapaLogicaGestion
Imports CapaUtil

Public Class ManualSepaExpenseForm
    Inherits FormBaseVisualConPie
    Dim ImporteTotal As Decimal
    Dim dtGastos As CapaDatos.DsGastos.VistaGastosSEPADataTable
    Dim sabeGrabar As Boolean
End Class
