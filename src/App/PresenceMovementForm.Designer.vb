<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PresenceMovementForm
    Inherits CapaUtil.FormBaseVisualConPie

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha1 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim FiltroGridFecha2 As CapaUtil.zFiltroGridFecha = New CapaUtil.zFiltroGridFecha()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand30 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Control_Presencia", -1)
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Empleado")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaHora_Entrada")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Entrada")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Entrada")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FechaHora_Salida")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Salida")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentario_Salida")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Empleado")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modificado")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Conectividad")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CodEmpleado_Modificacion")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NomEmpleado_Modificacion")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand31 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AlbaranesVenta_Cabecera", -1)
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Albaran")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva1")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva1")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec1")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base1")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva1")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec1")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva2")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva2")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec2")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base2")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva2")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec2")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva3")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva3")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec3")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base3")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva3")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec3")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva4")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva4")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec4")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base4")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva4")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec4")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Iva5")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva5")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Rec5")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Base5")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Iva5")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Impor_Rec5")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Bases")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ivas")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Rec")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Albaran")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Agencia_Transporte")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran1")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran2")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran3")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran4")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Notas_Albaran5")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Cliente")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Cliente")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Cliente")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Cliente")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Cliente")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Cliente")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Delegacion")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Delegacion")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Delegacion")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP_Delegacion")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Delegacion")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Delegacion")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Delegacion")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Referencia")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Bultos")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Punto_Verde")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturado")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Factura")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Factura")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Factura")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_NO_Valorado")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviado_Comunicaciones")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recibido_Comunicaciones")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aceptar_Credito_Superado")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_UPC")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Beneficio_PMC")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Venta")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectidicada_Serie")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_NumFactura")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Fecha")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Importe")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto1")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto2")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fra_Rectificada_Concepto3")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Delegacion")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Delegacion")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TelefonoMovil_Delegacion")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Delegacion")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera")
        Dim UltraGridBand32 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Lineas_AlbaranesVenta_Cabecera", 0)
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Lote")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Lote")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio")
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Iva")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Representante")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_PMC")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Iva")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Recargo")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Coste_UPC")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Punto_Verde")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Punto_Verde")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Punto_Verde_IncluidoEnPrecio")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_PMC")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Beneficio_UPC")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_PMC_Unitario")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Coste_UPC_Unitario")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Con_Trazabilidad")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pedido")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Pedido")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea_Pedido")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades_Traspasadas_Pedido")
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado_TPV")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaran_Tpv")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Cliente")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PosicionVisual")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_NSerie")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_TyC")
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Temporada_Actual")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Desglosado")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Sistema")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hora_Sistema")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas")
        Dim UltraGridBand33 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sublinea")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cod_Articulo")
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("N_Serie")
        Dim UltraGridBand34 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_Sublineas_TyC_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D1")
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D2")
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("D3")
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridBand35 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_AlbaranesVenta_SubLineas_Stock_AlbaranesVenta_Lineas", 1)
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Albaran")
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubLinea")
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Unidades")
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo_Trazabilidad")
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Lote")
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ModifiedCheck = New CapaUtil.TellaNoEditorCheck()
        Me.InitialTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.FinalTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AddButton = New CapaUtil.TellaNoBotonClick()
        Me.MotiveCodeEditor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.FinalDateEditor = New CapaUtil.TellaNoEditorFecha()
        Me.FechaInicial = New CapaUtil.TellaNoEditorFecha()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MotiveSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Motivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.FinalDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.InitialDateSearchButton = New CapaUtil.TellaNoBotonClick()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SaveButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.MainGrid = New CapaUtil.TellaNoGrid()
        Me.EmployeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PresenceDataSet = New CapaDatos.DsControlPresencia()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ClearSelectionButton = New CapaUtil.TellaNoBotonClick()
        Me.EmployeeGrid = New CapaUtil.TellaNoGrid()
        Me.ClearScreenButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RandomStartCheck = New CapaUtil.TellaNoEditorCheck()
        Me.RandomInitialTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RandomFinalTimeEditor = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RandomFinalTimeEditor2 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RandomInitialTimeEditor2 = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RandomEndCheck = New CapaUtil.TellaNoEditorCheck()
        Me.PanelPie.SuspendLayout()
        Me.PanelPpal.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.InitialTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MotiveCodeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PresenceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.EmployeeGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.RandomInitialTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RandomFinalTimeEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.RandomFinalTimeEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RandomInitialTimeEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPie
        '
        Me.PanelPie.Controls.Add(Me.ClearScreenButton)
        Me.PanelPie.Controls.Add(Me.ExitButton)
        Me.PanelPie.Controls.Add(Me.SaveButton)
        Me.PanelPie.Location = New System.Drawing.Point(0, 646)
        Me.PanelPie.Size = New System.Drawing.Size(834, 58)
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.Panel1)
        Me.PanelPpal.Size = New System.Drawing.Size(834, 704)
        Me.PanelPpal.Controls.SetChildIndex(Me.PanelPie, 0)
        Me.PanelPpal.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ModifiedCheck)
        Me.GroupBox1.Controls.Add(Me.InitialTimeEditor)
        Me.GroupBox1.Controls.Add(Me.FinalTimeEditor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.AddButton)
        Me.GroupBox1.Controls.Add(Me.MotiveCodeEditor)
        Me.GroupBox1.Controls.Add(Me.FinalDateEditor)
        Me.GroupBox1.Controls.Add(Me.FechaInicial)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.MotiveSearchButton)
        Me.GroupBox1.Controls.Add(Me.Motivo)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.FinalDateSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.InitialDateSearchButton)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(801, 132)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        '
        'ModifiedCheck
        '
        Appearance16.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance16.FontData.BoldAsString = "True"
        Appearance16.FontData.Name = "Arial"
        Appearance16.FontData.SizeInPoints = 9.0!
        Me.ModifiedCheck.Appearance = Appearance16
        Me.ModifiedCheck.BackColor = System.Drawing.Color.Transparent
        Me.ModifiedCheck.BitArray = 1
        Me.ModifiedCheck.BitAsociado = 0
        Me.ModifiedCheck.BloquearEdicion = False
        Me.ModifiedCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ModifiedCheck.Checked = True
        Me.ModifiedCheck.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ModifiedCheck.Location = New System.Drawing.Point(579, 66)
        Me.ModifiedCheck.Name = "Modificados"
        Me.ModifiedCheck.Size = New System.Drawing.Size(179, 24)
        Me.ModifiedCheck.TabIndex = 132
        Me.ModifiedCheck.Text = "Marcar como Modificado"
        '
        'InitialTimeEditor
        '
        Appearance17.ForeColorDisabled = System.Drawing.Color.Black
        Me.InitialTimeEditor.Appearance = Appearance17
        Me.InitialTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.InitialTimeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialTimeEditor.FormatString = ""
        Me.InitialTimeEditor.Location = New System.Drawing.Point(135, 36)
        Me.InitialTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.InitialTimeEditor.MaskInput = "{LOC}hh:mm"
        Me.InitialTimeEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.InitialTimeEditor.Name = "HoraInicial"
        Me.InitialTimeEditor.Size = New System.Drawing.Size(69, 22)
        Me.InitialTimeEditor.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.InitialTimeEditor.TabIndex = 135
        Me.InitialTimeEditor.TabStop = False
        '
        'FinalTimeEditor
        '
        Appearance13.ForeColorDisabled = System.Drawing.Color.Black
        Me.FinalTimeEditor.Appearance = Appearance13
        Me.FinalTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.FinalTimeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalTimeEditor.FormatString = ""
        Me.FinalTimeEditor.Location = New System.Drawing.Point(408, 36)
        Me.FinalTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.FinalTimeEditor.MaskInput = "{LOC}hh:mm"
        Me.FinalTimeEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.FinalTimeEditor.Name = "HoraFinal"
        Me.FinalTimeEditor.Size = New System.Drawing.Size(69, 22)
        Me.FinalTimeEditor.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.FinalTimeEditor.TabIndex = 134
        Me.FinalTimeEditor.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(14, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 20)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Empleados"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(311, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 22)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "Hora Final"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AddButton
        '
        Me.AddButton.BackColor = System.Drawing.Color.Transparent
        Me.AddButton.CausesValidation = False
        Me.AddButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddButton.Location = New System.Drawing.Point(657, 22)
        Me.AddButton.Name = "BtnAnyadir"
        Me.AddButton.Size = New System.Drawing.Size(112, 29)
        Me.AddButton.TabIndex = 130
        Me.AddButton.TabStop = False
        Me.AddButton.Text = "Añadir"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'MotiveCodeEditor
        '
        Me.MotiveCodeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotiveCodeEditor.Location = New System.Drawing.Point(135, 100)
        Me.MotiveCodeEditor.MaxLength = 6
        Me.MotiveCodeEditor.Name = "CodigoMotivo"
        Me.MotiveCodeEditor.Size = New System.Drawing.Size(47, 22)
        Me.MotiveCodeEditor.TabIndex = 129
        '
        'FinalDateEditor
        '
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColorDisabled = System.Drawing.Color.White
        Me.FinalDateEditor.Appearance = Appearance18
        Me.FinalDateEditor.DataFilter = FiltroGridFecha1
        Me.FinalDateEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FinalDateEditor.Location = New System.Drawing.Point(408, 68)
        Me.FinalDateEditor.Name = "FechaFinal"
        Me.FinalDateEditor.Size = New System.Drawing.Size(102, 22)
        Me.FinalDateEditor.TabIndex = 128
        '
        'FechaInicial
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColorDisabled = System.Drawing.Color.White
        Me.FechaInicial.Appearance = Appearance19
        Me.FechaInicial.DataFilter = FiltroGridFecha2
        Me.FechaInicial.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.FechaInicial.Location = New System.Drawing.Point(135, 69)
        Me.FechaInicial.Name = "FechaInicial"
        Me.FechaInicial.Size = New System.Drawing.Size(98, 22)
        Me.FechaInicial.TabIndex = 127
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 23)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Motivo"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MotiveSearchButton
        '
        Me.MotiveSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.MotiveSearchButton.CausesValidation = False
        Me.MotiveSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MotiveSearchButton.Location = New System.Drawing.Point(188, 99)
        Me.MotiveSearchButton.Name = "BuscarMotivo"
        Me.MotiveSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.MotiveSearchButton.TabIndex = 124
        Me.MotiveSearchButton.TabStop = False
        Me.MotiveSearchButton.Text = ". . ."
        Me.MotiveSearchButton.UseVisualStyleBackColor = True
        '
        'Motivo
        '
        Me.Motivo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Motivo.Location = New System.Drawing.Point(240, 100)
        Me.Motivo.MaxLength = 40
        Me.Motivo.Name = "Motivo"
        Me.Motivo.Size = New System.Drawing.Size(518, 22)
        Me.Motivo.TabIndex = 123
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 22)
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "Hora Inicial"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FinalDateSearchButton
        '
        Me.FinalDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.FinalDateSearchButton.CausesValidation = False
        Me.FinalDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinalDateSearchButton.Location = New System.Drawing.Point(515, 67)
        Me.FinalDateSearchButton.Name = "BuscarFechaFinal"
        Me.FinalDateSearchButton.Size = New System.Drawing.Size(46, 23)
        Me.FinalDateSearchButton.TabIndex = 118
        Me.FinalDateSearchButton.TabStop = False
        Me.FinalDateSearchButton.Text = ". . ."
        Me.FinalDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(312, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 23)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "Fecha Final"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InitialDateSearchButton
        '
        Me.InitialDateSearchButton.BackColor = System.Drawing.Color.Transparent
        Me.InitialDateSearchButton.CausesValidation = False
        Me.InitialDateSearchButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitialDateSearchButton.Location = New System.Drawing.Point(240, 67)
        Me.InitialDateSearchButton.Name = "BuscarFechaInicial"
        Me.InitialDateSearchButton.Size = New System.Drawing.Size(45, 23)
        Me.InitialDateSearchButton.TabIndex = 116
        Me.InitialDateSearchButton.TabStop = False
        Me.InitialDateSearchButton.Text = ". . ."
        Me.InitialDateSearchButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 23)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Fecha Inicial"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance20
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Cancelar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(33, 11)
        Me.ExitButton.Name = "btnSalir"
        Me.ExitButton.PressedAppearance = Appearance20
        Me.ExitButton.Size = New System.Drawing.Size(144, 32)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'SaveButton
        '
        Me.SaveButton.Appearance = Appearance11
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.ConHover = True
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Aceptar
        Me.SaveButton.Image = Nothing
        Me.SaveButton.Location = New System.Drawing.Point(622, 11)
        Me.SaveButton.Name = "btnActualizar"
        Me.SaveButton.PressedAppearance = Appearance11
        Me.SaveButton.Size = New System.Drawing.Size(144, 32)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "Grabar"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Aceptar
        '
        'MainGrid
        '
        Me.MainGrid.ArribaAbajo = False
        Me.MainGrid.AsignarLayoutEdicion = False
        Me.MainGrid.AsignarLayoutLectura = True
        Me.MainGrid.BloquearEdicion = False
        Me.MainGrid.DataSource = Me.EmployeeBindingSource
        UltraGridColumn83.Header.VisiblePosition = 0
        UltraGridColumn84.Header.VisiblePosition = 1
        UltraGridColumn85.Header.VisiblePosition = 2
        UltraGridColumn86.Header.VisiblePosition = 3
        UltraGridColumn87.Header.VisiblePosition = 4
        UltraGridColumn88.Header.VisiblePosition = 5
        UltraGridColumn89.Header.VisiblePosition = 6
        UltraGridColumn90.Header.VisiblePosition = 7
        UltraGridColumn91.Header.VisiblePosition = 8
        UltraGridColumn92.Header.VisiblePosition = 9
        UltraGridColumn93.Header.VisiblePosition = 10
        UltraGridColumn94.Header.VisiblePosition = 11
        UltraGridColumn95.Header.VisiblePosition = 12
        UltraGridColumn96.Header.VisiblePosition = 13
        UltraGridColumn97.Header.VisiblePosition = 14
        UltraGridBand30.Columns.AddRange(New Object() {UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97})
        Me.MainGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand30)
        Me.MainGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance2.BackColor = System.Drawing.Color.Lavender
        Appearance2.BackColor2 = System.Drawing.Color.SlateGray
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Arial"
        Appearance2.FontData.SizeInPoints = 9.0!
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.MainGrid.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.MainGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MainGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance3
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.ForeColor = System.Drawing.Color.Black
        Me.MainGrid.DisplayLayout.Override.RowAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Me.MainGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance6
        Me.MainGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance1.BackColor = System.Drawing.Color.SlateGray
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.Name = "Arial"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.White
        Me.MainGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance1
        Me.MainGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainGrid.Location = New System.Drawing.Point(8, 331)
        Me.MainGrid.Name = "Grid"
        Me.MainGrid.Size = New System.Drawing.Size(801, 298)
        Me.MainGrid.TabIndex = 69
        '
        'EmployeeBindingSource
        '
        Me.EmployeeBindingSource.DataMember = "Control_Presencia"
        Me.EmployeeBindingSource.DataSource = Me.PresenceDataSet
        '
        'PresenceDataSet
        '
        Me.PresenceDataSet.DataSetName = "DsControlPresencia"
        Me.PresenceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.ClearSelectionButton)
        Me.Panel1.Controls.Add(Me.EmployeeGrid)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.MainGrid)
        Me.Panel1.Location = New System.Drawing.Point(5, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(822, 637)
        Me.Panel1.TabIndex = 70
        '
        'ClearSelectionButton
        '
        Me.ClearSelectionButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearSelectionButton.CausesValidation = False
        Me.ClearSelectionButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearSelectionButton.Location = New System.Drawing.Point(313, 136)
        Me.ClearSelectionButton.Name = "TellaNoBotonClick1"
        Me.ClearSelectionButton.Size = New System.Drawing.Size(144, 20)
        Me.ClearSelectionButton.TabIndex = 131
        Me.ClearSelectionButton.TabStop = False
        Me.ClearSelectionButton.Text = "Borrar Selección"
        Me.ClearSelectionButton.UseVisualStyleBackColor = True
        '
        'EmployeeGrid
        '
        Me.EmployeeGrid.ArribaAbajo = False
        Me.EmployeeGrid.AsignarLayoutEdicion = False
        Me.EmployeeGrid.AsignarLayoutLectura = False
        Me.EmployeeGrid.BloquearEdicion = False
        UltraGridColumn98.Header.VisiblePosition = 0
        UltraGridColumn99.Header.VisiblePosition = 1
        UltraGridColumn100.Header.VisiblePosition = 2
        UltraGridColumn101.Header.VisiblePosition = 3
        UltraGridColumn102.Header.VisiblePosition = 4
        UltraGridColumn103.Header.VisiblePosition = 5
        UltraGridColumn104.Header.VisiblePosition = 6
        UltraGridColumn105.Header.VisiblePosition = 7
        UltraGridColumn106.Header.VisiblePosition = 8
        UltraGridColumn107.Header.VisiblePosition = 9
        UltraGridColumn108.Header.VisiblePosition = 10
        UltraGridColumn109.Header.VisiblePosition = 11
        UltraGridColumn110.Header.VisiblePosition = 12
        UltraGridColumn111.Header.VisiblePosition = 13
        UltraGridColumn112.Header.VisiblePosition = 14
        UltraGridColumn113.Header.VisiblePosition = 15
        UltraGridColumn114.Header.VisiblePosition = 16
        UltraGridColumn115.Header.VisiblePosition = 17
        UltraGridColumn116.Header.VisiblePosition = 18
        UltraGridColumn117.Header.VisiblePosition = 19
        UltraGridColumn118.Header.VisiblePosition = 20
        UltraGridColumn119.Header.VisiblePosition = 21
        UltraGridColumn120.Header.VisiblePosition = 22
        UltraGridColumn121.Header.VisiblePosition = 23
        UltraGridColumn122.Header.VisiblePosition = 24
        UltraGridColumn123.Header.VisiblePosition = 25
        UltraGridColumn124.Header.VisiblePosition = 26
        UltraGridColumn125.Header.VisiblePosition = 27
        UltraGridColumn126.Header.VisiblePosition = 28
        UltraGridColumn127.Header.VisiblePosition = 29
        UltraGridColumn128.Header.VisiblePosition = 30
        UltraGridColumn129.Header.VisiblePosition = 31
        UltraGridColumn130.Header.VisiblePosition = 32
        UltraGridColumn131.Header.VisiblePosition = 33
        UltraGridColumn132.Header.VisiblePosition = 34
        UltraGridColumn133.Header.VisiblePosition = 35
        UltraGridColumn134.Header.VisiblePosition = 36
        UltraGridColumn135.Header.VisiblePosition = 37
        UltraGridColumn136.Header.VisiblePosition = 38
        UltraGridColumn137.Header.VisiblePosition = 39
        UltraGridColumn138.Header.VisiblePosition = 40
        UltraGridColumn139.Header.VisiblePosition = 41
        UltraGridColumn140.Header.VisiblePosition = 42
        UltraGridColumn141.Header.VisiblePosition = 43
        UltraGridColumn142.Header.VisiblePosition = 44
        UltraGridColumn143.Header.VisiblePosition = 45
        UltraGridColumn144.Header.VisiblePosition = 46
        UltraGridColumn145.Header.VisiblePosition = 47
        UltraGridColumn146.Header.VisiblePosition = 48
        UltraGridColumn147.Header.VisiblePosition = 49
        UltraGridColumn148.Header.VisiblePosition = 50
        UltraGridColumn149.Header.VisiblePosition = 51
        UltraGridColumn150.Header.VisiblePosition = 52
        UltraGridColumn151.Header.VisiblePosition = 53
        UltraGridColumn152.Header.VisiblePosition = 54
        UltraGridColumn153.Header.VisiblePosition = 55
        UltraGridColumn154.Header.VisiblePosition = 56
        UltraGridColumn155.Header.VisiblePosition = 57
        UltraGridColumn156.Header.VisiblePosition = 58
        UltraGridColumn157.Header.VisiblePosition = 59
        UltraGridColumn158.Header.VisiblePosition = 60
        UltraGridColumn159.Header.VisiblePosition = 61
        UltraGridColumn160.Header.VisiblePosition = 62
        UltraGridColumn161.Header.VisiblePosition = 63
        UltraGridColumn162.Header.VisiblePosition = 64
        UltraGridColumn163.Header.VisiblePosition = 65
        UltraGridColumn164.Header.VisiblePosition = 66
        UltraGridColumn165.Header.VisiblePosition = 67
        UltraGridColumn166.Header.VisiblePosition = 68
        UltraGridColumn167.Header.VisiblePosition = 69
        UltraGridColumn168.Header.VisiblePosition = 70
        UltraGridColumn169.Header.VisiblePosition = 71
        UltraGridColumn170.Header.VisiblePosition = 73
        UltraGridColumn171.Header.VisiblePosition = 74
        UltraGridColumn172.Header.VisiblePosition = 75
        UltraGridColumn173.Header.VisiblePosition = 76
        UltraGridColumn174.Header.VisiblePosition = 77
        UltraGridColumn175.Header.VisiblePosition = 78
        UltraGridColumn176.Header.VisiblePosition = 79
        UltraGridColumn177.Header.VisiblePosition = 80
        UltraGridColumn178.Header.VisiblePosition = 81
        UltraGridColumn179.Header.VisiblePosition = 82
        UltraGridColumn180.Header.VisiblePosition = 83
        UltraGridColumn181.Header.VisiblePosition = 84
        UltraGridColumn182.Header.VisiblePosition = 85
        UltraGridColumn183.Header.VisiblePosition = 86
        UltraGridColumn184.Header.VisiblePosition = 87
        UltraGridColumn185.Header.VisiblePosition = 88
        UltraGridColumn186.Header.VisiblePosition = 89
        UltraGridColumn187.Header.VisiblePosition = 90
        UltraGridColumn188.Header.VisiblePosition = 91
        UltraGridColumn189.Header.VisiblePosition = 92
        UltraGridColumn190.Header.VisiblePosition = 93
        UltraGridColumn191.Header.VisiblePosition = 94
        UltraGridColumn192.Header.VisiblePosition = 72
        UltraGridBand31.Columns.AddRange(New Object() {UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192})
        UltraGridColumn193.Header.VisiblePosition = 0
        UltraGridColumn194.Header.VisiblePosition = 1
        UltraGridColumn195.Header.VisiblePosition = 2
        UltraGridColumn196.Header.VisiblePosition = 3
        UltraGridColumn197.Header.VisiblePosition = 4
        UltraGridColumn198.Header.VisiblePosition = 5
        UltraGridColumn199.Header.VisiblePosition = 6
        UltraGridColumn200.Header.VisiblePosition = 7
        UltraGridColumn201.Header.VisiblePosition = 8
        UltraGridColumn202.Header.VisiblePosition = 9
        UltraGridColumn203.Header.VisiblePosition = 10
        UltraGridColumn204.Header.VisiblePosition = 11
        UltraGridColumn205.Header.VisiblePosition = 12
        UltraGridColumn206.Header.VisiblePosition = 13
        UltraGridColumn207.Header.VisiblePosition = 14
        UltraGridColumn208.Header.VisiblePosition = 15
        UltraGridColumn209.Header.VisiblePosition = 16
        UltraGridColumn210.Header.VisiblePosition = 17
        UltraGridColumn211.Header.VisiblePosition = 18
        UltraGridColumn212.Header.VisiblePosition = 19
        UltraGridColumn213.Header.VisiblePosition = 20
        UltraGridColumn214.Header.VisiblePosition = 21
        UltraGridColumn215.Header.VisiblePosition = 22
        UltraGridColumn216.Header.VisiblePosition = 23
        UltraGridColumn217.Header.VisiblePosition = 24
        UltraGridColumn218.Header.VisiblePosition = 25
        UltraGridColumn219.Header.VisiblePosition = 26
        UltraGridColumn220.Header.VisiblePosition = 27
        UltraGridColumn221.Header.VisiblePosition = 28
        UltraGridColumn222.Header.VisiblePosition = 29
        UltraGridColumn223.Header.VisiblePosition = 30
        UltraGridColumn224.Header.VisiblePosition = 31
        UltraGridColumn225.Header.VisiblePosition = 32
        UltraGridColumn226.Header.VisiblePosition = 33
        UltraGridColumn227.Header.VisiblePosition = 34
        UltraGridColumn228.Header.VisiblePosition = 35
        UltraGridColumn229.Header.VisiblePosition = 36
        UltraGridColumn230.Header.VisiblePosition = 37
        UltraGridColumn231.Header.VisiblePosition = 38
        UltraGridColumn232.Header.VisiblePosition = 39
        UltraGridColumn233.Header.VisiblePosition = 40
        UltraGridColumn234.Header.VisiblePosition = 42
        UltraGridColumn235.Header.VisiblePosition = 43
        UltraGridColumn236.Header.VisiblePosition = 44
        UltraGridColumn237.Header.VisiblePosition = 45
        UltraGridColumn238.Header.VisiblePosition = 47
        UltraGridColumn239.Header.VisiblePosition = 48
        UltraGridColumn240.Header.VisiblePosition = 41
        UltraGridColumn241.Header.VisiblePosition = 46
        UltraGridColumn242.Header.VisiblePosition = 49
        UltraGridBand32.Columns.AddRange(New Object() {UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203, UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210, UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226, UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233, UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242})
        UltraGridColumn243.Header.VisiblePosition = 0
        UltraGridColumn244.Header.VisiblePosition = 1
        UltraGridColumn245.Header.VisiblePosition = 2
        UltraGridColumn246.Header.VisiblePosition = 3
        UltraGridColumn247.Header.VisiblePosition = 4
        UltraGridColumn248.Header.VisiblePosition = 5
        UltraGridColumn249.Header.VisiblePosition = 6
        UltraGridBand33.Columns.AddRange(New Object() {UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249})
        UltraGridColumn250.Header.VisiblePosition = 0
        UltraGridColumn251.Header.VisiblePosition = 1
        UltraGridColumn252.Header.VisiblePosition = 2
        UltraGridColumn253.Header.VisiblePosition = 3
        UltraGridColumn254.Header.VisiblePosition = 4
        UltraGridColumn255.Header.VisiblePosition = 5
        UltraGridColumn256.Header.VisiblePosition = 6
        UltraGridColumn257.Header.VisiblePosition = 7
        UltraGridColumn258.Header.VisiblePosition = 8
        UltraGridColumn259.Header.VisiblePosition = 9
        UltraGridBand34.Columns.AddRange(New Object() {UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259})
        UltraGridColumn260.Header.VisiblePosition = 0
        UltraGridColumn261.Header.VisiblePosition = 1
        UltraGridColumn262.Header.VisiblePosition = 2
        UltraGridColumn263.Header.VisiblePosition = 3
        UltraGridColumn264.Header.VisiblePosition = 4
        UltraGridColumn265.Header.VisiblePosition = 5
        UltraGridColumn266.Header.VisiblePosition = 6
        UltraGridColumn267.Header.VisiblePosition = 7
        UltraGridColumn268.Header.VisiblePosition = 8
        UltraGridColumn269.Header.VisiblePosition = 9
        UltraGridColumn270.Header.VisiblePosition = 10
        UltraGridBand35.Columns.AddRange(New Object() {UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268, UltraGridColumn269, UltraGridColumn270})
        Me.EmployeeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand31)
        Me.EmployeeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand32)
        Me.EmployeeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand33)
        Me.EmployeeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand34)
        Me.EmployeeGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand35)
        Appearance7.BackColor = System.Drawing.Color.Navy
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.EmployeeGrid.DisplayLayout.Override.SelectedRowAppearance = Appearance7
        Me.EmployeeGrid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmployeeGrid.Location = New System.Drawing.Point(8, 160)
        Me.EmployeeGrid.Name = "GridEmpleados"
        Me.EmployeeGrid.Size = New System.Drawing.Size(453, 165)
        Me.EmployeeGrid.TabIndex = 71
        '
        'ClearScreenButton
        '
        Me.ClearScreenButton.Appearance = Appearance4
        Me.ClearScreenButton.BackColor = System.Drawing.Color.Transparent
        Me.ClearScreenButton.ConHover = True
        Me.ClearScreenButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClearScreenButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearScreenButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.ClearScreenButton.Image = Nothing
        Me.ClearScreenButton.Location = New System.Drawing.Point(323, 11)
        Me.ClearScreenButton.Name = "BtnBorrar"
        Me.ClearScreenButton.PressedAppearance = Appearance4
        Me.ClearScreenButton.Size = New System.Drawing.Size(144, 32)
        Me.ClearScreenButton.TabIndex = 5
        Me.ClearScreenButton.Text = "Borrar Pantalla"
        Me.ClearScreenButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClearScreenButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.RandomFinalTimeEditor)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.RandomInitialTimeEditor)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.RandomStartCheck)
        Me.GroupBox2.Location = New System.Drawing.Point(477, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(331, 81)
        Me.GroupBox2.TabIndex = 132
        Me.GroupBox2.TabStop = False
        '
        'RandomStartCheck
        '
        Appearance14.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Arial"
        Appearance14.FontData.SizeInPoints = 9.0!
        Me.RandomStartCheck.Appearance = Appearance14
        Me.RandomStartCheck.BackColor = System.Drawing.Color.Transparent
        Me.RandomStartCheck.BitAsociado = 0
        Me.RandomStartCheck.BloquearEdicion = False
        Me.RandomStartCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RandomStartCheck.Location = New System.Drawing.Point(10, 19)
        Me.RandomStartCheck.Name = "AleatoriaInicial"
        Me.RandomStartCheck.Size = New System.Drawing.Size(179, 24)
        Me.RandomStartCheck.TabIndex = 133
        Me.RandomStartCheck.Text = "Hora Inicial Aleatoria"
        '
        'RandomInitialTimeEditor
        '
        Appearance12.ForeColorDisabled = System.Drawing.Color.Black
        Me.RandomInitialTimeEditor.Appearance = Appearance12
        Me.RandomInitialTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.RandomInitialTimeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomInitialTimeEditor.FormatString = ""
        Me.RandomInitialTimeEditor.Location = New System.Drawing.Point(101, 45)
        Me.RandomInitialTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.RandomInitialTimeEditor.MaskInput = "{LOC}hh:mm"
        Me.RandomInitialTimeEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.RandomInitialTimeEditor.Name = "HoraAleatoriaInicial1"
        Me.RandomInitialTimeEditor.Size = New System.Drawing.Size(69, 22)
        Me.RandomInitialTimeEditor.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.RandomInitialTimeEditor.TabIndex = 137
        Me.RandomInitialTimeEditor.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 22)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "Hora Inicial"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RandomFinalTimeEditor
        '
        Appearance15.ForeColorDisabled = System.Drawing.Color.Black
        Me.RandomFinalTimeEditor.Appearance = Appearance15
        Me.RandomFinalTimeEditor.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.RandomFinalTimeEditor.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomFinalTimeEditor.FormatString = ""
        Me.RandomFinalTimeEditor.Location = New System.Drawing.Point(247, 46)
        Me.RandomFinalTimeEditor.Margin = New System.Windows.Forms.Padding(4)
        Me.RandomFinalTimeEditor.MaskInput = "{LOC}hh:mm"
        Me.RandomFinalTimeEditor.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.RandomFinalTimeEditor.Name = "HoraAleatoriaFinal1"
        Me.RandomFinalTimeEditor.Size = New System.Drawing.Size(69, 22)
        Me.RandomFinalTimeEditor.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.RandomFinalTimeEditor.TabIndex = 139
        Me.RandomFinalTimeEditor.TabStop = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(176, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 22)
        Me.Label8.TabIndex = 138
        Me.Label8.Text = "Hora Final"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.RandomFinalTimeEditor2)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.RandomInitialTimeEditor2)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.RandomEndCheck)
        Me.GroupBox3.Location = New System.Drawing.Point(477, 238)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(331, 81)
        Me.GroupBox3.TabIndex = 133
        Me.GroupBox3.TabStop = False
        '
        'RandomFinalTimeEditor2
        '
        Appearance8.ForeColorDisabled = System.Drawing.Color.Black
        Me.RandomFinalTimeEditor2.Appearance = Appearance8
        Me.RandomFinalTimeEditor2.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.RandomFinalTimeEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomFinalTimeEditor2.FormatString = ""
        Me.RandomFinalTimeEditor2.Location = New System.Drawing.Point(247, 46)
        Me.RandomFinalTimeEditor2.Margin = New System.Windows.Forms.Padding(4)
        Me.RandomFinalTimeEditor2.MaskInput = "{LOC}hh:mm"
        Me.RandomFinalTimeEditor2.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.RandomFinalTimeEditor2.Name = "HoraAleatoriaFinal2"
        Me.RandomFinalTimeEditor2.Size = New System.Drawing.Size(69, 22)
        Me.RandomFinalTimeEditor2.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.RandomFinalTimeEditor2.TabIndex = 139
        Me.RandomFinalTimeEditor2.TabStop = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(176, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 22)
        Me.Label9.TabIndex = 138
        Me.Label9.Text = "Hora Final"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RandomInitialTimeEditor2
        '
        Appearance9.ForeColorDisabled = System.Drawing.Color.Black
        Me.RandomInitialTimeEditor2.Appearance = Appearance9
        Me.RandomInitialTimeEditor2.DropDownButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Never
        Me.RandomInitialTimeEditor2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomInitialTimeEditor2.FormatString = ""
        Me.RandomInitialTimeEditor2.Location = New System.Drawing.Point(101, 45)
        Me.RandomInitialTimeEditor2.Margin = New System.Windows.Forms.Padding(4)
        Me.RandomInitialTimeEditor2.MaskInput = "{LOC}hh:mm"
        Me.RandomInitialTimeEditor2.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.RandomInitialTimeEditor2.Name = "HoraAleatoriaInicial2"
        Me.RandomInitialTimeEditor2.Size = New System.Drawing.Size(69, 22)
        Me.RandomInitialTimeEditor2.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.RandomInitialTimeEditor2.TabIndex = 137
        Me.RandomInitialTimeEditor2.TabStop = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 22)
        Me.Label10.TabIndex = 136
        Me.Label10.Text = "Hora Inicial"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RandomEndCheck
        '
        Appearance10.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance10.FontData.BoldAsString = "True"
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 9.0!
        Me.RandomEndCheck.Appearance = Appearance10
        Me.RandomEndCheck.BackColor = System.Drawing.Color.Transparent
        Me.RandomEndCheck.BitAsociado = 0
        Me.RandomEndCheck.BloquearEdicion = False
        Me.RandomEndCheck.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RandomEndCheck.Location = New System.Drawing.Point(10, 19)
        Me.RandomEndCheck.Name = "AleatoriaFinal"
        Me.RandomEndCheck.Size = New System.Drawing.Size(179, 24)
        Me.RandomEndCheck.TabIndex = 133
        Me.RandomEndCheck.Text = "Hora Final Aleatoria"
        '
        'PresenceMovementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 704)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormCrearMovimientosControlPresenciaInterna"
        Me.ShowInTaskbar = False
        Me.Text = "Crear Movimiento Control de Presencia"
        Me.PanelPie.ResumeLayout(False)
        Me.PanelPpal.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.InitialTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MotiveCodeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FinalDateEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FechaInicial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Motivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmployeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PresenceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.EmployeeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.RandomInitialTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RandomFinalTimeEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.RandomFinalTimeEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RandomInitialTimeEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents MainGrid As CapaUtil.TellaNoGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MotiveCodeEditor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents FinalDateEditor As CapaUtil.TellaNoEditorFecha
    Friend WithEvents FechaInicial As CapaUtil.TellaNoEditorFecha
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MotiveSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Motivo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FinalDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents InitialDateSearchButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EmployeeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PresenceDataSet As CapaDatos.DsControlPresencia
    Friend WithEvents AddButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ClearScreenButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents InitialTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents FinalTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents EmployeeGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ClearSelectionButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ModifiedCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RandomFinalTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RandomInitialTimeEditor As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RandomStartCheck As CapaUtil.TellaNoEditorCheck
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RandomFinalTimeEditor2 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RandomInitialTimeEditor2 As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RandomEndCheck As CapaUtil.TellaNoEditorCheck
    Private WithEvents FocusHandler As CapaUtil.zClsFoco
End Class
