''' <summary>
''' Partial class; controls and Tipos_Clientes bindings are set up in InitializeComponent.
''' </summary>
Public Class TiposClientesForm

End Class
