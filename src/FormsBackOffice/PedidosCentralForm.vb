' Declares the public class PedidosCentralForm, which defines no members here.
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos_Stocks

Public Class PedidosCentralForm
End Class
