''' <summary>
''' Order document that also keeps the auxiliary printers table from the kitchen-notice dataset.
''' </summary>
Public Class KitchenPrinterOrder
  Inherits OrderDocument

#Region "MIEMBROS"

  Private DsImpresoras As CapaDatos.DsAvisosCocina.VistaImpresorasAuxiliaresDataTable

#End Region


End Class
