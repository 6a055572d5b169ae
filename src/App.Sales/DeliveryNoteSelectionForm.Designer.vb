<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeliveryNoteSelectionForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesVenta_Cabecera", -1)
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva1")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva2")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva3")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva4")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva5")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Agencia_Transporte")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran1")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran2")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran3")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran4")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran5")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Bultos")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturado")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Factura")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_NO_Valorado")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aceptar_Credito_Superado")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_UPC")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_PMC")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Venta")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera", 0)
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Lote")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_IncluidoEnPrecio")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Trazabilidad")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pedido")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pedido")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Traspasadas_Pedido")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desglosado")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Sistema")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Sistema")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.GridPanel = New System.Windows.Forms.Panel
        Me.DownButton = New CapaUtil.TellaNoBotonSinFoco
        Me.EndButton = New CapaUtil.TellaNoBotonSinFoco
        Me.UpButton = New CapaUtil.TellaNoBotonSinFoco
        Me.HomeButton = New CapaUtil.TellaNoBotonSinFoco
        Me.Grid = New CapaUtil.TellaNoGrid
        Me.DeliveryNoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeliveryNoteDataSet = New CapaDatos_Gestion.DsAlbaranesGestion
        Me.PrintButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SelectButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.DeliveryNoteDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.DetailPanel = New System.Windows.Forms.Panel
        Me.DetailTitleLabel = New System.Windows.Forms.Label
        Me.DateCaptionLabel = New System.Windows.Forms.Label
        Me.NumberLabel = New System.Windows.Forms.Label
        Me.NumberCaptionLabel = New System.Windows.Forms.Label
        Me.SeriesLabel = New System.Windows.Forms.Label
        Me.SeriesCaptionLabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TotalLabel = New CapaUtil.TellaNoLabelFormat
        Me.SurchargeCaptionLabel = New System.Windows.Forms.Label
        Me.SurchargeTotalLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label6 = New System.Windows.Forms.Label
        Me.VatTotalLabel = New CapaUtil.TellaNoLabelFormat
        Me.BaseCaptionLabel = New System.Windows.Forms.Label
        Me.BaseTotalLabel = New CapaUtil.TellaNoLabelFormat
        Me.DelegationTownLabel = New System.Windows.Forms.Label
        Me.DelegationZipLabel = New System.Windows.Forms.Label
        Me.DelegationAddress2Label = New System.Windows.Forms.Label
        Me.DelegationAddress1Label = New System.Windows.Forms.Label
        Me.DelegationProvinceLabel = New System.Windows.Forms.Label
        Me.DelegationNameLabel = New System.Windows.Forms.Label
        Me.DelegationNumberLabel = New System.Windows.Forms.Label
        Me.DelegationCaptionLabel = New System.Windows.Forms.Label
        Me.ClientTownLabel = New System.Windows.Forms.Label
        Me.ClientZipLabel = New System.Windows.Forms.Label
        Me.ClientAddress2Label = New System.Windows.Forms.Label
        Me.ClientAddress1Label = New System.Windows.Forms.Label
        Me.ClientProvinceLabel = New System.Windows.Forms.Label
        Me.ClientNameLabel = New System.Windows.Forms.Label
        Me.ClientCodeLabel = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.SeriesButton = New CapaUtil.TellaNoBotonClick
        Me.Label3 = New System.Windows.Forms.Label
        Me.HeaderDateLabel = New CapaUtil.TellaNoLabelFormat
        Me.Label2 = New System.Windows.Forms.Label
        Me.HeaderSeriesLabel = New System.Windows.Forms.Label
        Me.DocumentPrintDialog = New System.Windows.Forms.PrintDialog
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GridPanel.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeliveryNoteDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailPanel.SuspendLayout()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.PrintButton)
        Me.PanelPie.Controls.Add(Me.SelectButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 546)
        Me.PanelPie.Size = New System.Drawing.Size(770, 69)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.HeaderPanel)
        Me.PanelPpal.Controls.Add(Me.DetailPanel)
        Me.PanelPpal.Controls.Add(Me.GridPanel)
        Me.PanelPpal.Size = New System.Drawing.Size(770, 615)
        Me.PanelPpal.Controls.SetChildIndex(Me.GridPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.DetailPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.HeaderPanel, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        '
        'GridPanel
        '
        Me.GridPanel.BackColor = System.Drawing.Color.White
        Me.GridPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GridPanel.Controls.Add(Me.DownButton)
        Me.GridPanel.Controls.Add(Me.EndButton)
        Me.GridPanel.Controls.Add(Me.UpButton)
        Me.GridPanel.Controls.Add(Me.HomeButton)
        Me.GridPanel.Controls.Add(Me.Grid)
        Me.GridPanel.Location = New System.Drawing.Point(6, 41)
        Me.GridPanel.Name = "Panel2"
        Me.GridPanel.Size = New System.Drawing.Size(759, 305)
        Me.GridPanel.TabIndex = 25
        '
        'DownButton
        '
        Me.DownButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DownButton.Appearance = Appearance34
        Me.DownButton.BackColor = System.Drawing.Color.Transparent
        Me.DownButton.ConHover = True
        Me.DownButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.DownButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.DownButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DownButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorAbajo
        Me.DownButton.Image = Nothing
        Me.DownButton.Location = New System.Drawing.Point(695, 201)
        Me.DownButton.Name = "BtnDown"
        Me.DownButton.PressedAppearance = Appearance34
        Me.DownButton.Size = New System.Drawing.Size(45, 45)
        Me.DownButton.TabIndex = 83
        Me.DownButton.Text = Nothing
        Me.DownButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DownButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaAbajo
        '
        'EndButton
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.Appearance = Appearance35
        Me.EndButton.BackColor = System.Drawing.Color.Transparent
        Me.EndButton.ConHover = True
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.EndButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.EndButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorFinVertical
        Me.EndButton.Image = Nothing
        Me.EndButton.Location = New System.Drawing.Point(695, 252)
        Me.EndButton.Name = "BtnFin"
        Me.EndButton.PressedAppearance = Appearance35
        Me.EndButton.Size = New System.Drawing.Size(45, 45)
        Me.EndButton.TabIndex = 82
        Me.EndButton.Text = Nothing
        Me.EndButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaFinVertical
        '
        'UpButton
        '
        Me.UpButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpButton.Appearance = Appearance36
        Me.UpButton.BackColor = System.Drawing.Color.Transparent
        Me.UpButton.ConHover = True
        Me.UpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UpButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.UpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorArriba
        Me.UpButton.Image = Nothing
        Me.UpButton.Location = New System.Drawing.Point(695, 56)
        Me.UpButton.Name = "BtnUp"
        Me.UpButton.PressedAppearance = Appearance36
        Me.UpButton.Size = New System.Drawing.Size(45, 45)
        Me.UpButton.TabIndex = 80
        Me.UpButton.Text = Nothing
        Me.UpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaArriba
        '
        'HomeButton
        '
        Me.HomeButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HomeButton.Appearance = Appearance37
        Me.HomeButton.BackColor = System.Drawing.Color.Transparent
        Me.HomeButton.ConHover = True
        Me.HomeButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HomeButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Normal
        Me.HomeButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.CursorInicioVertical
        Me.HomeButton.Image = Nothing
        Me.HomeButton.Location = New System.Drawing.Point(695, 5)
        Me.HomeButton.Name = "BtnInicio"
        Me.HomeButton.PressedAppearance = Appearance37
        Me.HomeButton.Size = New System.Drawing.Size(45, 45)
        Me.HomeButton.TabIndex = 79
        Me.HomeButton.Text = Nothing
        Me.HomeButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HomeButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.FlechaInicioVertical
        '
        'Grid
        '
        Me.Grid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grid.ArribaAbajo = False
        Me.Grid.AsignarLayoutEdicion = False
        Me.Grid.AsignarLayoutLectura = False
        Me.Grid.BloquearEdicion = False
        Me.Grid.DataSource = Me.DeliveryNoteBindingSource
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.Grid.DisplayLayout.Appearance = Appearance38
        UltraGridColumn84.Header.VisiblePosition = 0
        UltraGridColumn85.Header.VisiblePosition = 1
        UltraGridColumn86.Header.VisiblePosition = 11
        UltraGridColumn87.Header.VisiblePosition = 2
        UltraGridColumn88.Header.VisiblePosition = 3
        UltraGridColumn89.Header.VisiblePosition = 4
        UltraGridColumn90.Header.VisiblePosition = 5
        UltraGridColumn91.Header.VisiblePosition = 6
        UltraGridColumn92.Header.VisiblePosition = 7
        UltraGridColumn93.Header.VisiblePosition = 8
        UltraGridColumn94.Header.VisiblePosition = 9
        UltraGridColumn95.Header.VisiblePosition = 10
        UltraGridColumn96.Header.VisiblePosition = 12
        UltraGridColumn97.Header.VisiblePosition = 13
        UltraGridColumn98.Header.VisiblePosition = 15
        UltraGridColumn99.Header.VisiblePosition = 16
        UltraGridColumn100.Header.VisiblePosition = 17
        UltraGridColumn101.Header.VisiblePosition = 18
        UltraGridColumn102.Header.VisiblePosition = 19
        UltraGridColumn103.Header.VisiblePosition = 20
        UltraGridColumn104.Header.VisiblePosition = 21
        UltraGridColumn105.Header.VisiblePosition = 22
        UltraGridColumn106.Header.VisiblePosition = 23
        UltraGridColumn107.Header.VisiblePosition = 24
        UltraGridColumn108.Header.VisiblePosition = 25
        UltraGridColumn109.Header.VisiblePosition = 26
        UltraGridColumn110.Header.VisiblePosition = 27
        UltraGridColumn111.Header.VisiblePosition = 28
        UltraGridColumn112.Header.VisiblePosition = 29
        UltraGridColumn113.Header.VisiblePosition = 30
        UltraGridColumn114.Header.VisiblePosition = 31
        UltraGridColumn115.Header.VisiblePosition = 32
        UltraGridColumn116.Header.VisiblePosition = 33
        UltraGridColumn117.Header.VisiblePosition = 34
        UltraGridColumn118.Header.VisiblePosition = 35
        UltraGridColumn119.Header.VisiblePosition = 36
        UltraGridColumn120.Header.VisiblePosition = 37
        UltraGridColumn121.Header.VisiblePosition = 38
        UltraGridColumn122.Header.VisiblePosition = 39
        UltraGridColumn123.Header.VisiblePosition = 40
        UltraGridColumn124.Header.VisiblePosition = 41
        UltraGridColumn125.Header.VisiblePosition = 42
        UltraGridColumn126.Header.VisiblePosition = 43
        UltraGridColumn127.Header.VisiblePosition = 44
        UltraGridColumn128.Header.VisiblePosition = 45
        UltraGridColumn129.Header.VisiblePosition = 46
        UltraGridColumn130.Header.VisiblePosition = 47
        UltraGridColumn131.Header.VisiblePosition = 48
        UltraGridColumn132.Header.VisiblePosition = 14
        UltraGridColumn133.Header.VisiblePosition = 49
        UltraGridColumn134.Header.VisiblePosition = 50
        UltraGridColumn135.Header.VisiblePosition = 51
        UltraGridColumn136.Header.VisiblePosition = 52
        UltraGridColumn137.Header.VisiblePosition = 53
        UltraGridColumn138.Header.VisiblePosition = 54
        UltraGridColumn139.Header.VisiblePosition = 55
        UltraGridColumn140.Header.VisiblePosition = 56
        UltraGridColumn141.Header.VisiblePosition = 57
        UltraGridColumn142.Header.VisiblePosition = 58
        UltraGridColumn143.Header.VisiblePosition = 59
        UltraGridColumn144.Header.VisiblePosition = 60
        UltraGridColumn145.Header.VisiblePosition = 61
        UltraGridColumn146.Header.VisiblePosition = 62
        UltraGridColumn147.Header.VisiblePosition = 63
        UltraGridColumn148.Header.VisiblePosition = 64
        UltraGridColumn149.Header.VisiblePosition = 65
        UltraGridColumn150.Header.VisiblePosition = 66
        UltraGridColumn151.Header.VisiblePosition = 67
        UltraGridColumn152.Header.VisiblePosition = 68
        UltraGridColumn153.Header.VisiblePosition = 69
        UltraGridColumn154.Header.VisiblePosition = 70
        UltraGridColumn155.Header.VisiblePosition = 71
        UltraGridColumn156.Header.VisiblePosition = 72
        UltraGridColumn157.Header.VisiblePosition = 73
        UltraGridColumn158.Header.VisiblePosition = 74
        UltraGridColumn159.Header.VisiblePosition = 75
        UltraGridColumn160.Header.VisiblePosition = 77
        UltraGridColumn161.Header.VisiblePosition = 78
        UltraGridColumn162.Header.VisiblePosition = 79
        UltraGridColumn163.Header.VisiblePosition = 80
        UltraGridColumn164.Header.VisiblePosition = 81
        UltraGridColumn165.Header.VisiblePosition = 82
        UltraGridColumn166.Header.VisiblePosition = 83
        UltraGridColumn167.Header.VisiblePosition = 84
        UltraGridColumn168.Header.VisiblePosition = 85
        UltraGridColumn169.Header.VisiblePosition = 86
        UltraGridColumn170.Header.VisiblePosition = 87
        UltraGridColumn171.Header.VisiblePosition = 88
        UltraGridColumn172.Header.VisiblePosition = 89
        UltraGridColumn173.Header.VisiblePosition = 90
        UltraGridColumn174.Header.VisiblePosition = 91
        UltraGridColumn175.Header.VisiblePosition = 92
        UltraGridColumn176.Header.VisiblePosition = 93
        UltraGridColumn177.Header.VisiblePosition = 94
        UltraGridColumn178.Header.VisiblePosition = 76
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178})
        UltraGridBand4.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        UltraGridBand4.Override.HeaderPlacement = Infragistics.Win.UltraWinGrid.HeaderPlacement.FixedOnTop
        UltraGridColumn179.Header.VisiblePosition = 0
        UltraGridColumn180.Header.VisiblePosition = 1
        UltraGridColumn181.Header.VisiblePosition = 2
        UltraGridColumn182.Header.VisiblePosition = 3
        UltraGridColumn183.Header.VisiblePosition = 4
        UltraGridColumn184.Header.VisiblePosition = 5
        UltraGridColumn185.Header.VisiblePosition = 6
        UltraGridColumn186.Header.VisiblePosition = 7
        UltraGridColumn187.Header.VisiblePosition = 8
        UltraGridColumn188.Header.VisiblePosition = 9
        UltraGridColumn189.Header.VisiblePosition = 10
        UltraGridColumn190.Header.VisiblePosition = 11
        UltraGridColumn191.Header.VisiblePosition = 12
        UltraGridColumn192.Header.VisiblePosition = 13
        UltraGridColumn193.Header.VisiblePosition = 14
        UltraGridColumn194.Header.VisiblePosition = 15
        UltraGridColumn195.Header.VisiblePosition = 16
        UltraGridColumn196.Header.VisiblePosition = 17
        UltraGridColumn197.Header.VisiblePosition = 18
        UltraGridColumn198.Header.VisiblePosition = 19
        UltraGridColumn199.Header.VisiblePosition = 20
        UltraGridColumn200.Header.VisiblePosition = 21
        UltraGridColumn201.Header.VisiblePosition = 22
        UltraGridColumn202.Header.VisiblePosition = 23
        UltraGridColumn203.Header.VisiblePosition = 24
        UltraGridColumn204.Header.VisiblePosition = 25
        UltraGridColumn205.Header.VisiblePosition = 26
        UltraGridColumn206.Header.VisiblePosition = 27
        UltraGridColumn207.Header.VisiblePosition = 28
        UltraGridColumn208.Header.VisiblePosition = 29
        UltraGridColumn209.Header.VisiblePosition = 30
        UltraGridColumn210.Header.VisiblePosition = 31
        UltraGridColumn211.Header.VisiblePosition = 32
        UltraGridColumn212.Header.VisiblePosition = 33
        UltraGridColumn213.Header.VisiblePosition = 34
        UltraGridColumn214.Header.VisiblePosition = 35
        UltraGridColumn215.Header.VisiblePosition = 36
        UltraGridColumn216.Header.VisiblePosition = 37
        UltraGridColumn217.Header.VisiblePosition = 38
        UltraGridColumn218.Header.VisiblePosition = 39
        UltraGridColumn219.Header.VisiblePosition = 40
        UltraGridColumn220.Header.VisiblePosition = 41
        UltraGridColumn221.Header.VisiblePosition = 42
        UltraGridColumn222.Header.VisiblePosition = 43
        UltraGridColumn223.Header.VisiblePosition = 45
        UltraGridColumn224.Header.VisiblePosition = 47
        UltraGridColumn225.Header.VisiblePosition = 48
        UltraGridColumn226.Header.VisiblePosition = 44
        UltraGridColumn227.Header.VisiblePosition = 46
        UltraGridColumn228.Header.VisiblePosition = 49
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228})
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.FontData.SizeInPoints = 8.0!
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(0, Byte), Integer))
        UltraGridBand5.Override.HeaderAppearance = Appearance3
        UltraGridBand5.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.Select
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        UltraGridBand5.Override.RowAlternateAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance5.FontData.SizeInPoints = 8.0!
        UltraGridBand5.Override.RowAppearance = Appearance5
        UltraGridColumn229.Header.VisiblePosition = 0
        UltraGridColumn230.Header.VisiblePosition = 1
        UltraGridColumn231.Header.VisiblePosition = 2
        UltraGridColumn232.Header.VisiblePosition = 3
        UltraGridColumn233.Header.VisiblePosition = 4
        UltraGridColumn234.Header.VisiblePosition = 5
        UltraGridColumn235.Header.VisiblePosition = 6
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233, UltraGridColumn234, UltraGridColumn235})
        UltraGridColumn236.Header.VisiblePosition = 0
        UltraGridColumn237.Header.VisiblePosition = 1
        UltraGridColumn238.Header.VisiblePosition = 2
        UltraGridColumn239.Header.VisiblePosition = 3
        UltraGridColumn240.Header.VisiblePosition = 4
        UltraGridColumn241.Header.VisiblePosition = 5
        UltraGridColumn242.Header.VisiblePosition = 6
        UltraGridColumn243.Header.VisiblePosition = 7
        UltraGridColumn244.Header.VisiblePosition = 8
        UltraGridColumn245.Header.VisiblePosition = 9
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245})
        UltraGridColumn246.Header.VisiblePosition = 0
        UltraGridColumn247.Header.VisiblePosition = 1
        UltraGridColumn248.Header.VisiblePosition = 2
        UltraGridColumn249.Header.VisiblePosition = 3
        UltraGridColumn250.Header.VisiblePosition = 4
        UltraGridColumn251.Header.VisiblePosition = 5
        UltraGridColumn252.Header.VisiblePosition = 6
        UltraGridColumn253.Header.VisiblePosition = 7
        UltraGridColumn254.Header.VisiblePosition = 8
        UltraGridColumn255.Header.VisiblePosition = 9
        UltraGridColumn256.Header.VisiblePosition = 10
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256})
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.Grid.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Me.Grid.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.Grid.DisplayLayout.EmptyRowSettings.Style = Infragistics.Win.UltraWinGrid.EmptyRowStyle.AlignWithDataRows
        Appearance8.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance8.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.GroupByBox.Appearance = Appearance8
        Appearance9.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance9
        Me.Grid.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Grid.DisplayLayout.GroupByBox.Hidden = True
        Appearance10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance10.BackColor2 = System.Drawing.SystemColors.Control
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Grid.DisplayLayout.GroupByBox.PromptAppearance = Appearance10
        Me.Grid.DisplayLayout.InterBandSpacing = 0
        Me.Grid.DisplayLayout.MaxColScrollRegions = 1
        Me.Grid.DisplayLayout.MaxRowScrollRegions = 1
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grid.DisplayLayout.Override.ActiveCellAppearance = Appearance11
        Appearance12.FontData.BoldAsString = "True"
        Appearance12.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.Grid.DisplayLayout.Override.ActiveRowAppearance = Appearance12
        Me.Grid.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.Grid.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.Grid.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.NotAllowed
        Me.Grid.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.Grid.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Appearance14.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.Grid.DisplayLayout.Override.CellAppearance = Appearance14
        Me.Grid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.Grid.DisplayLayout.Override.CellPadding = 0
        Appearance15.BackColor = System.Drawing.SystemColors.Control
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.Grid.DisplayLayout.Override.GroupByRowAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.Color.Lavender
        Appearance16.BackColor2 = System.Drawing.Color.SlateGray
        Appearance16.ForeColor = System.Drawing.Color.Black
        Appearance16.TextHAlign = Infragistics.Win.HAlign.Left
        Me.Grid.DisplayLayout.Override.HeaderAppearance = Appearance16
        Me.Grid.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Grid.DisplayLayout.Override.RowAlternateAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.Lavender
        Appearance18.BorderColor = System.Drawing.Color.Black
        Me.Grid.DisplayLayout.Override.RowAppearance = Appearance18
        Me.Grid.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.Grid.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.[Fixed]
        Me.Grid.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.Grid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Grid.DisplayLayout.Override.TemplateAddRowAppearance = Appearance19
        Me.Grid.DisplayLayout.RowConnectorStyle = Infragistics.Win.UltraWinGrid.RowConnectorStyle.None
        Me.Grid.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.Grid.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.Grid.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.Grid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grid.Location = New System.Drawing.Point(17, 5)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(669, 292)
        Me.Grid.TabIndex = 0
        '
        'DeliveryNoteBindingSource
        '
        Me.DeliveryNoteBindingSource.DataMember = "AlbaranesVenta_Cabecera"
        Me.DeliveryNoteBindingSource.DataSource = Me.DeliveryNoteDataSet
        '
        'DeliveryNoteDataSet
        '
        Me.DeliveryNoteDataSet.DataSetName = "DsAlbaranesGestion"
        Me.DeliveryNoteDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.Appearance = Appearance20
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.ConHover = True
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.PrintButton.Enabled = False
        Me.PrintButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.PrintButton.Image = Nothing
        Me.PrintButton.Location = New System.Drawing.Point(54, 17)
        Me.PrintButton.Name = "BtnImprimir"
        Me.PrintButton.PressedAppearance = Appearance20
        Me.PrintButton.Size = New System.Drawing.Size(138, 37)
        Me.PrintButton.TabIndex = 68
        Me.PrintButton.Text = "Imprimir"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrintButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SelectButton
        '
        Me.SelectButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectButton.Appearance = Appearance21
        Me.SelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectButton.ConHover = True
        Me.SelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectButton.Enabled = False
        Me.SelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.SelectButton.Image = Nothing
        Me.SelectButton.Location = New System.Drawing.Point(315, 17)
        Me.SelectButton.Name = "BtnSeleccionar"
        Me.SelectButton.PressedAppearance = Appearance21
        Me.SelectButton.Size = New System.Drawing.Size(138, 37)
        Me.SelectButton.TabIndex = 66
        Me.SelectButton.Text = "Seleccionar"
        Me.SelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Appearance = Appearance22
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.SinIcono
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(576, 17)
        Me.ExitButton.Name = "BtnSalir"
        Me.ExitButton.PressedAppearance = Appearance22
        Me.ExitButton.Size = New System.Drawing.Size(138, 37)
        Me.ExitButton.TabIndex = 65
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'DeliveryNoteDateLabel
        '
        Me.DeliveryNoteDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DeliveryNoteDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeliveryNoteDateLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeliveryNoteDateLabel.ForeColor = System.Drawing.Color.Black
        Me.DeliveryNoteDateLabel.Location = New System.Drawing.Point(80, 94)
        Me.DeliveryNoteDateLabel.Name = "LblAlbaFecha"
        Me.DeliveryNoteDateLabel.Size = New System.Drawing.Size(72, 21)
        Me.DeliveryNoteDateLabel.TabIndex = 33
        Me.DeliveryNoteDateLabel.Text = "18/08/2008"
        Me.DeliveryNoteDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DeliveryNoteDateLabel.Value = New Date(2008, 8, 18, 0, 0, 0, 0)
        Me.DeliveryNoteDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'DetailPanel
        '
        Me.DetailPanel.BackColor = System.Drawing.Color.White
        Me.DetailPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DetailPanel.Controls.Add(Me.DetailTitleLabel)
        Me.DetailPanel.Controls.Add(Me.DateCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.NumberLabel)
        Me.DetailPanel.Controls.Add(Me.NumberCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.SeriesLabel)
        Me.DetailPanel.Controls.Add(Me.SeriesCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.Label8)
        Me.DetailPanel.Controls.Add(Me.TotalLabel)
        Me.DetailPanel.Controls.Add(Me.SurchargeCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.SurchargeTotalLabel)
        Me.DetailPanel.Controls.Add(Me.Label6)
        Me.DetailPanel.Controls.Add(Me.VatTotalLabel)
        Me.DetailPanel.Controls.Add(Me.BaseCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.BaseTotalLabel)
        Me.DetailPanel.Controls.Add(Me.DelegationTownLabel)
        Me.DetailPanel.Controls.Add(Me.DelegationZipLabel)
        Me.DetailPanel.Controls.Add(Me.DelegationAddress2Label)
        Me.DetailPanel.Controls.Add(Me.DelegationAddress1Label)
        Me.DetailPanel.Controls.Add(Me.DelegationProvinceLabel)
        Me.DetailPanel.Controls.Add(Me.DelegationNameLabel)
        Me.DetailPanel.Controls.Add(Me.DelegationNumberLabel)
        Me.DetailPanel.Controls.Add(Me.DelegationCaptionLabel)
        Me.DetailPanel.Controls.Add(Me.ClientTownLabel)
        Me.DetailPanel.Controls.Add(Me.ClientZipLabel)
        Me.DetailPanel.Controls.Add(Me.ClientAddress2Label)
        Me.DetailPanel.Controls.Add(Me.ClientAddress1Label)
        Me.DetailPanel.Controls.Add(Me.ClientProvinceLabel)
        Me.DetailPanel.Controls.Add(Me.ClientNameLabel)
        Me.DetailPanel.Controls.Add(Me.ClientCodeLabel)
        Me.DetailPanel.Controls.Add(Me.Label4)
        Me.DetailPanel.Controls.Add(Me.DeliveryNoteDateLabel)
        Me.DetailPanel.Location = New System.Drawing.Point(6, 352)
        Me.DetailPanel.Name = "Panel4"
        Me.DetailPanel.Size = New System.Drawing.Size(759, 186)
        Me.DetailPanel.TabIndex = 27
        '
        'DetailTitleLabel
        '
        Me.DetailTitleLabel.AutoSize = True
        Me.DetailTitleLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DetailTitleLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DetailTitleLabel.Location = New System.Drawing.Point(12, 8)
        Me.DetailTitleLabel.Name = "Label16"
        Me.DetailTitleLabel.Size = New System.Drawing.Size(109, 14)
        Me.DetailTitleLabel.TabIndex = 87
        Me.DetailTitleLabel.Text = "Detalle del Albarán"
        Me.DetailTitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateCaptionLabel
        '
        Me.DateCaptionLabel.AutoSize = True
        Me.DateCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateCaptionLabel.Location = New System.Drawing.Point(12, 97)
        Me.DateCaptionLabel.Name = "Label15"
        Me.DateCaptionLabel.Size = New System.Drawing.Size(39, 14)
        Me.DateCaptionLabel.TabIndex = 85
        Me.DateCaptionLabel.Text = "Fecha"
        Me.DateCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumberLabel
        '
        Me.NumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.NumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberLabel.Location = New System.Drawing.Point(80, 71)
        Me.NumberLabel.Name = "LblAlbaNumero"
        Me.NumberLabel.Size = New System.Drawing.Size(72, 21)
        Me.NumberLabel.TabIndex = 84
        Me.NumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumberCaptionLabel
        '
        Me.NumberCaptionLabel.AutoSize = True
        Me.NumberCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberCaptionLabel.Location = New System.Drawing.Point(12, 74)
        Me.NumberCaptionLabel.Name = "Label13"
        Me.NumberCaptionLabel.Size = New System.Drawing.Size(49, 14)
        Me.NumberCaptionLabel.TabIndex = 83
        Me.NumberCaptionLabel.Text = "Albarán"
        Me.NumberCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SeriesLabel
        '
        Me.SeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SeriesLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesLabel.Location = New System.Drawing.Point(80, 48)
        Me.SeriesLabel.Name = "LblAlbaSerie"
        Me.SeriesLabel.Size = New System.Drawing.Size(72, 21)
        Me.SeriesLabel.TabIndex = 82
        Me.SeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeriesCaptionLabel
        '
        Me.SeriesCaptionLabel.AutoSize = True
        Me.SeriesCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesCaptionLabel.Location = New System.Drawing.Point(12, 51)
        Me.SeriesCaptionLabel.Name = "Label9"
        Me.SeriesCaptionLabel.Size = New System.Drawing.Size(36, 14)
        Me.SeriesCaptionLabel.TabIndex = 81
        Me.SeriesCaptionLabel.Text = "Serie"
        Me.SeriesCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(560, 156)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 14)
        Me.Label8.TabIndex = 80
        Me.Label8.Text = "Total Albarán"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TotalLabel
        '
        Me.TotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalLabel.ForeColor = System.Drawing.Color.Black
        Me.TotalLabel.Location = New System.Drawing.Point(648, 152)
        Me.TotalLabel.Name = "LblTotalAlbaran"
        Me.TotalLabel.Size = New System.Drawing.Size(94, 21)
        Me.TotalLabel.TabIndex = 79
        Me.TotalLabel.Text = "8888888,88 €"
        Me.TotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TotalLabel.Value = New Decimal(New Integer() {888888888, 0, 0, 131072})
        Me.TotalLabel.VerCeros = False
        Me.TotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.TotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.TotalLabel.VerMoneda = True
        '
        'SurchargeCaptionLabel
        '
        Me.SurchargeCaptionLabel.AutoSize = True
        Me.SurchargeCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurchargeCaptionLabel.Location = New System.Drawing.Point(358, 156)
        Me.SurchargeCaptionLabel.Name = "Label7"
        Me.SurchargeCaptionLabel.Size = New System.Drawing.Size(49, 14)
        Me.SurchargeCaptionLabel.TabIndex = 78
        Me.SurchargeCaptionLabel.Text = "Total RE"
        Me.SurchargeCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SurchargeTotalLabel
        '
        Me.SurchargeTotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SurchargeTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SurchargeTotalLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SurchargeTotalLabel.ForeColor = System.Drawing.Color.Black
        Me.SurchargeTotalLabel.Location = New System.Drawing.Point(426, 152)
        Me.SurchargeTotalLabel.Name = "LblTotalRE"
        Me.SurchargeTotalLabel.Size = New System.Drawing.Size(84, 21)
        Me.SurchargeTotalLabel.TabIndex = 77
        Me.SurchargeTotalLabel.Text = "8888888,88 €"
        Me.SurchargeTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SurchargeTotalLabel.Value = New Decimal(New Integer() {888888888, 0, 0, 131072})
        Me.SurchargeTotalLabel.VerCeros = False
        Me.SurchargeTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.SurchargeTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.SurchargeTotalLabel.VerMoneda = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(194, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 14)
        Me.Label6.TabIndex = 76
        Me.Label6.Text = "Total IVA"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VatTotalLabel
        '
        Me.VatTotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VatTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VatTotalLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VatTotalLabel.ForeColor = System.Drawing.Color.Black
        Me.VatTotalLabel.Location = New System.Drawing.Point(254, 153)
        Me.VatTotalLabel.Name = "LblTotalIVA"
        Me.VatTotalLabel.Size = New System.Drawing.Size(84, 21)
        Me.VatTotalLabel.TabIndex = 75
        Me.VatTotalLabel.Text = "8888888,88 €"
        Me.VatTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VatTotalLabel.Value = New Decimal(New Integer() {888888888, 0, 0, 131072})
        Me.VatTotalLabel.VerCeros = False
        Me.VatTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.VatTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.VatTotalLabel.VerMoneda = True
        '
        'BaseCaptionLabel
        '
        Me.BaseCaptionLabel.AutoSize = True
        Me.BaseCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseCaptionLabel.Location = New System.Drawing.Point(12, 156)
        Me.BaseCaptionLabel.Name = "Label5"
        Me.BaseCaptionLabel.Size = New System.Drawing.Size(63, 14)
        Me.BaseCaptionLabel.TabIndex = 74
        Me.BaseCaptionLabel.Text = "Total Base"
        Me.BaseCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BaseTotalLabel
        '
        Me.BaseTotalLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BaseTotalLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BaseTotalLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaseTotalLabel.ForeColor = System.Drawing.Color.Black
        Me.BaseTotalLabel.Location = New System.Drawing.Point(80, 152)
        Me.BaseTotalLabel.Name = "LblTotalBase"
        Me.BaseTotalLabel.Size = New System.Drawing.Size(84, 21)
        Me.BaseTotalLabel.TabIndex = 73
        Me.BaseTotalLabel.Text = "8888888,88 €"
        Me.BaseTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BaseTotalLabel.Value = New Decimal(New Integer() {888888888, 0, 0, 131072})
        Me.BaseTotalLabel.VerCeros = False
        Me.BaseTotalLabel.VerDecimales = CapaUtil.zFormatStr.TipoDecimales.PrecioParaTotal
        Me.BaseTotalLabel.VerFechaLimite = New Date(CType(0, Long))
        Me.BaseTotalLabel.VerMoneda = True
        '
        'DelegationTownLabel
        '
        Me.DelegationTownLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegationTownLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegationTownLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegationTownLabel.Location = New System.Drawing.Point(551, 94)
        Me.DelegationTownLabel.Name = "LblDelegPoblacion"
        Me.DelegationTownLabel.Size = New System.Drawing.Size(191, 21)
        Me.DelegationTownLabel.TabIndex = 72
        Me.DelegationTownLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DelegationZipLabel
        '
        Me.DelegationZipLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegationZipLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegationZipLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegationZipLabel.Location = New System.Drawing.Point(477, 94)
        Me.DelegationZipLabel.Name = "LblDelegCP"
        Me.DelegationZipLabel.Size = New System.Drawing.Size(72, 21)
        Me.DelegationZipLabel.TabIndex = 71
        Me.DelegationZipLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DelegationAddress2Label
        '
        Me.DelegationAddress2Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegationAddress2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegationAddress2Label.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegationAddress2Label.Location = New System.Drawing.Point(477, 71)
        Me.DelegationAddress2Label.Name = "LblDelegDireccion2"
        Me.DelegationAddress2Label.Size = New System.Drawing.Size(265, 21)
        Me.DelegationAddress2Label.TabIndex = 70
        Me.DelegationAddress2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DelegationAddress1Label
        '
        Me.DelegationAddress1Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegationAddress1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegationAddress1Label.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegationAddress1Label.Location = New System.Drawing.Point(477, 48)
        Me.DelegationAddress1Label.Name = "LblDelegDireccion1"
        Me.DelegationAddress1Label.Size = New System.Drawing.Size(265, 21)
        Me.DelegationAddress1Label.TabIndex = 69
        Me.DelegationAddress1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DelegationProvinceLabel
        '
        Me.DelegationProvinceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegationProvinceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegationProvinceLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegationProvinceLabel.Location = New System.Drawing.Point(477, 117)
        Me.DelegationProvinceLabel.Name = "LblDelegProvincia"
        Me.DelegationProvinceLabel.Size = New System.Drawing.Size(265, 21)
        Me.DelegationProvinceLabel.TabIndex = 68
        Me.DelegationProvinceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DelegationNameLabel
        '
        Me.DelegationNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegationNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegationNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegationNameLabel.Location = New System.Drawing.Point(517, 25)
        Me.DelegationNameLabel.Name = "LblDelegNombre"
        Me.DelegationNameLabel.Size = New System.Drawing.Size(225, 21)
        Me.DelegationNameLabel.TabIndex = 67
        Me.DelegationNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DelegationNumberLabel
        '
        Me.DelegationNumberLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DelegationNumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DelegationNumberLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegationNumberLabel.Location = New System.Drawing.Point(477, 25)
        Me.DelegationNumberLabel.Name = "LblDelegNumero"
        Me.DelegationNumberLabel.Size = New System.Drawing.Size(38, 21)
        Me.DelegationNumberLabel.TabIndex = 66
        Me.DelegationNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DelegationCaptionLabel
        '
        Me.DelegationCaptionLabel.AutoSize = True
        Me.DelegationCaptionLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelegationCaptionLabel.Location = New System.Drawing.Point(477, 8)
        Me.DelegationCaptionLabel.Name = "Label12"
        Me.DelegationCaptionLabel.Size = New System.Drawing.Size(67, 14)
        Me.DelegationCaptionLabel.TabIndex = 65
        Me.DelegationCaptionLabel.Text = "Delegación"
        Me.DelegationCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientTownLabel
        '
        Me.ClientTownLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientTownLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientTownLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientTownLabel.Location = New System.Drawing.Point(267, 94)
        Me.ClientTownLabel.Name = "LblCliPoblacion"
        Me.ClientTownLabel.Size = New System.Drawing.Size(191, 21)
        Me.ClientTownLabel.TabIndex = 64
        Me.ClientTownLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientZipLabel
        '
        Me.ClientZipLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientZipLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientZipLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientZipLabel.Location = New System.Drawing.Point(193, 94)
        Me.ClientZipLabel.Name = "LblCliCP"
        Me.ClientZipLabel.Size = New System.Drawing.Size(72, 21)
        Me.ClientZipLabel.TabIndex = 63
        Me.ClientZipLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ClientAddress2Label
        '
        Me.ClientAddress2Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientAddress2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientAddress2Label.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientAddress2Label.Location = New System.Drawing.Point(193, 71)
        Me.ClientAddress2Label.Name = "LblCliDireccion2"
        Me.ClientAddress2Label.Size = New System.Drawing.Size(265, 21)
        Me.ClientAddress2Label.TabIndex = 62
        Me.ClientAddress2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientAddress1Label
        '
        Me.ClientAddress1Label.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientAddress1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientAddress1Label.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientAddress1Label.Location = New System.Drawing.Point(193, 48)
        Me.ClientAddress1Label.Name = "LblCliDireccion1"
        Me.ClientAddress1Label.Size = New System.Drawing.Size(265, 21)
        Me.ClientAddress1Label.TabIndex = 61
        Me.ClientAddress1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientProvinceLabel
        '
        Me.ClientProvinceLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientProvinceLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientProvinceLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientProvinceLabel.Location = New System.Drawing.Point(193, 117)
        Me.ClientProvinceLabel.Name = "LblCliProvincia"
        Me.ClientProvinceLabel.Size = New System.Drawing.Size(265, 21)
        Me.ClientProvinceLabel.TabIndex = 60
        Me.ClientProvinceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientNameLabel
        '
        Me.ClientNameLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientNameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientNameLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientNameLabel.Location = New System.Drawing.Point(247, 25)
        Me.ClientNameLabel.Name = "LblCliNombre"
        Me.ClientNameLabel.Size = New System.Drawing.Size(211, 21)
        Me.ClientNameLabel.TabIndex = 59
        Me.ClientNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientCodeLabel
        '
        Me.ClientCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ClientCodeLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCodeLabel.Location = New System.Drawing.Point(193, 25)
        Me.ClientCodeLabel.Name = "LblCliCodigo"
        Me.ClientCodeLabel.Size = New System.Drawing.Size(52, 21)
        Me.ClientCodeLabel.TabIndex = 58
        Me.ClientCodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(193, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 14)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "Cliente"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeaderPanel
        '
        Me.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.HeaderPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderPanel.Controls.Add(Me.SeriesButton)
        Me.HeaderPanel.Controls.Add(Me.Label3)
        Me.HeaderPanel.Controls.Add(Me.HeaderDateLabel)
        Me.HeaderPanel.Controls.Add(Me.Label2)
        Me.HeaderPanel.Controls.Add(Me.HeaderSeriesLabel)
        Me.HeaderPanel.Location = New System.Drawing.Point(6, 7)
        Me.HeaderPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.HeaderPanel.Name = "Panel1"
        Me.HeaderPanel.Size = New System.Drawing.Size(759, 28)
        Me.HeaderPanel.TabIndex = 54
        '
        'SeriesButton
        '
        Me.SeriesButton.BackColor = System.Drawing.Color.Transparent
        Me.SeriesButton.CausesValidation = False
        Me.SeriesButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeriesButton.Location = New System.Drawing.Point(128, 3)
        Me.SeriesButton.Name = "BtnSerie"
        Me.SeriesButton.Size = New System.Drawing.Size(49, 20)
        Me.SeriesButton.TabIndex = 69
        Me.SeriesButton.TabStop = False
        Me.SeriesButton.Text = "..."
        Me.SeriesButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(624, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 20)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Fecha"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeaderDateLabel
        '
        Me.HeaderDateLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderDateLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HeaderDateLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderDateLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderDateLabel.ForeColor = System.Drawing.Color.Black
        Me.HeaderDateLabel.Location = New System.Drawing.Point(669, 3)
        Me.HeaderDateLabel.Name = "LblFecha"
        Me.HeaderDateLabel.Size = New System.Drawing.Size(76, 20)
        Me.HeaderDateLabel.TabIndex = 57
        Me.HeaderDateLabel.Text = "18/08/2008"
        Me.HeaderDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HeaderDateLabel.Value = New Date(2008, 8, 18, 0, 0, 0, 0)
        Me.HeaderDateLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 20)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Serie"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HeaderSeriesLabel
        '
        Me.HeaderSeriesLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HeaderSeriesLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HeaderSeriesLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.HeaderSeriesLabel.Location = New System.Drawing.Point(47, 3)
        Me.HeaderSeriesLabel.Name = "LblSerie"
        Me.HeaderSeriesLabel.Size = New System.Drawing.Size(76, 20)
        Me.HeaderSeriesLabel.TabIndex = 47
        Me.HeaderSeriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DocumentPrintDialog
        '
        Me.DocumentPrintDialog.UseEXDialog = True
        '
        'DeliveryNoteSelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 615)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(782, 700)
        Me.Name = "FormTpvAlbaranesGestion"
        Me.ShowInTaskbar = False
        Me.Text = "SELECCIÓN DE ALBARANES"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GridPanel.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeliveryNoteDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailPanel.ResumeLayout(False)
        Me.DetailPanel.PerformLayout()
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents Grid As CapaUtil.TellaNoGrid
    Friend WithEvents DeliveryNoteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DeliveryNoteDataSet As CapaDatos_Gestion.DsAlbaranesGestion
    Friend WithEvents UpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HomeButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DownButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EndButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DeliveryNoteDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents DateCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents NumberCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesLabel As System.Windows.Forms.Label
    Friend WithEvents SeriesCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SurchargeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SurchargeTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VatTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents BaseCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents BaseTotalLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents DelegationTownLabel As System.Windows.Forms.Label
    Friend WithEvents DelegationZipLabel As System.Windows.Forms.Label
    Friend WithEvents DelegationAddress2Label As System.Windows.Forms.Label
    Friend WithEvents DelegationAddress1Label As System.Windows.Forms.Label
    Friend WithEvents DelegationProvinceLabel As System.Windows.Forms.Label
    Friend WithEvents DelegationNameLabel As System.Windows.Forms.Label
    Friend WithEvents DelegationNumberLabel As System.Windows.Forms.Label
    Friend WithEvents DelegationCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ClientTownLabel As System.Windows.Forms.Label
    Friend WithEvents ClientZipLabel As System.Windows.Forms.Label
    Friend WithEvents ClientAddress2Label As System.Windows.Forms.Label
    Friend WithEvents ClientAddress1Label As System.Windows.Forms.Label
    Friend WithEvents ClientProvinceLabel As System.Windows.Forms.Label
    Friend WithEvents ClientNameLabel As System.Windows.Forms.Label
    Friend WithEvents ClientCodeLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HeaderDateLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents HeaderSeriesLabel As System.Windows.Forms.Label
    Friend WithEvents DetailTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PrintButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DocumentPrintDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents SeriesButton As CapaUtil.TellaNoBotonClick
End Class
