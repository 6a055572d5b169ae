' Keeps, for one VendingTerminal, a table of order supplements with decimal totals and a text
' concept. The class holds only this state and has no methods.
Option Explicit On
Option Strict On
Imports CapaUtil
Imports CapaDatos

Public Class SupplementBuilder

    Private terminalVenta As VendingTerminal
    Private dtSuplementos As DsComandas.Comandas_SuplementosDataTable

    Private ImporteSuplementos As Decimal
    Private ImporteSuplementosIva1 As Decimal
    Private ConceptoIva1 As String

End Class
