''' <summary>
''' What became of adding one line of a remote order to the order: OK, or the step that refused
''' it.
''' </summary>
Public Class AddOrderItemsCommand

    Public Enum AddOrderItemsStep As Integer
        OK = 0
        PLUInexistente = 1
        ProblemaAlAnadirSuplemento = 2
        LineaNoValida = 3
        ArticuloNoVendible = 4
    End Enum

    Public ReadOnly Property Codigo As AddOrderItemsStep

    Public Sub New(ByVal codigo As AddOrderItemsStep)
        Me.Codigo = codigo
    End Sub

End Class
