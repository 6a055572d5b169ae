Partial Public Class SeriesConfigForm
    Inherits CapaUtil.zFormBase

    Friend WithEvents DescripcionLabel As System.Windows.Forms.Label
    Friend WithEvents CodigoPostalLabel As System.Windows.Forms.Label
    Friend WithEvents ProvinciaLabel As System.Windows.Forms.Label
    Friend WithEvents PaisLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents WebLabel As System.Windows.Forms.Label
    Friend WithEvents TelefonosLabel As System.Windows.Forms.Label
    Friend WithEvents NifLabel As System.Windows.Forms.Label
    Friend WithEvents PoblacionLabel As System.Windows.Forms.Label
    Friend WithEvents DireccionLabel As System.Windows.Forms.Label
    Friend WithEvents Nombre_ComercialLabel As System.Windows.Forms.Label
    Friend WithEvents Nombre_EmpresaLabel As System.Windows.Forms.Label
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents MovilLabel As System.Windows.Forms.Label
    Friend WithEvents CuentaBancariaLabel As System.Windows.Forms.Label
    Friend WithEvents IbanLabel As System.Windows.Forms.Label
    Friend WithEvents SwiftLabel As System.Windows.Forms.Label
    Friend WithEvents SepaLayoutLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents IvaLabel As System.Windows.Forms.Label
    Friend WithEvents Codigo_Iva As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BuscarIva As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents Serie_Bloqueada_Para_Pedidos_Venta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Serie_Bloqueada_Para_Presupuestos_Venta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Serie_Bloqueada_Para_Albaranes_Venta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Serie_Bloqueada_Para_Facturas_Venta As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Disenyo_RecibosSEPA As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents AceptarButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents CancelarButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LblComentario_Repeticiones_TicFac As System.Windows.Forms.Label
    Friend WithEvents Comentario_Repeticion_FacturasVenta As CapaUtil.TellaNoEditorTexto
    Friend WithEvents BuscarCertificadoDigital As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents CertificadoLabel As CapaUtil.TellaNoLabelAsociado
    Friend WithEvents Cambiar_Albaranes_De_Serie_Ventas As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Serie_Bloqueada_Para_Albaranes_Compras As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Serie_Bloqueada_Para_Pedidos_Compras As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Serie_Inactiva As CapaUtil.TellaNoEditorCheck
    Friend WithEvents Almacen_Compra As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents BuscarAlmacenVenta As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents BuscarAlmacenCompra As CapaUtil.TellaNoBotonBuscador
    Friend WithEvents PrefixEditor As CapaUtil.TellaNoEditorTexto
    Friend WithEvents AlmacenLabel As System.Windows.Forms.Label
    Friend WithEvents Vencimientos_PorFechaFra_FechaOperacion As CapaUtil.TellaNoEditorOption
End Class
