' Lists the properties a table element in a room layout designer exposes: colours for occupied,
' voucher and invoiced states, selection and display toggles, and room and table numbers. Category
' groups all eleven under MIRETO in a property grid.
Imports System.ComponentModel
Public Interface zIDisenyoSalonElemento

    <Category("MIRETO")> Property zColorOcupada() As Color
    <Category("MIRETO")> Property zColorComprobante() As Color
    <Category("MIRETO")> Property zColorFacturada() As System.Drawing.Color
    <Category("MIRETO")> Property zSeleccion() As Boolean

    <Category("MIRETO")> Property zMostrarNumero() As Boolean
    <Category("MIRETO")> Property zNumeroSalon() As Integer
    <Category("MIRETO")> Property zNumero() As Integer
    <Category("MIRETO")> Property zOcupada() As Boolean
    <Category("MIRETO")> Property zComprobante() As Boolean
    <Category("MIRETO")> Property zMostrarComensalesSentados() As Boolean
    <Category("MIRETO")> Property zMostrarTiempoOcupacionMesa() As Boolean

End Interface
