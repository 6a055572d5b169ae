Partial Class EditorCheckForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' Sets the display text of this form's option and editor controls, the tab headers and two
    ''' toolbar buttons from translation keys. Every control named here must already exist when this
    ''' runs. If one is Nothing, the assignment throws and every caption after it keeps its old
    ''' text. Most keys are shared by several controls. To word a single control differently, give
    ''' it its own key rather than editing the shared entry. The quoted notes at line ends are only
    ''' reminders; the number passed to Traduc decides the caption.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()
        ' The base translation runs first, so if it also sets the text of any control listed here,
        ' the assignment in this method is the one that remains.
        MyBase.TraducirFormulario()

        ' These eight controls all pass key 1144. Changing the text stored for that key changes
        ' every one of these captions at once.
        OptionCheck17.Text = Traducs.Traducs.Traduc(1144)  '"Cabecera Facturas Clientes"
        OptionCheck64.Text = Traducs.Traducs.Traduc(1144)  '"Cabecera Facturas Clientes"
        EditorCheck01.Text = Traducs.Traducs.Traduc(1144)  '"Cabecera Facturas Clientes"
        EditorCheck41.Text = Traducs.Traducs.Traduc(1144)  '"Cabecera Facturas Clientes"
        EditorCheck663.Text = Traducs.Traducs.Traduc(1144)  '"Cabecera Facturas Clientes"
        EditorCheck013.Text = Traducs.Traducs.Traduc(1144)  '"Cabecera Facturas Clientes"
        EditorCheck274.Text = Traducs.Traducs.Traduc(1144)  '"Cabecera Facturas Clientes"
        EditorCheck455.Text = Traducs.Traducs.Traduc(1144)  '"Cabecera Facturas Clientes"

        ' The supplier header group uses key 1145. The group noted as REAGP headers further down
        ' uses 1245, a different key.
        OptionCheck12.Text = Traducs.Traducs.Traduc(1145)  '"Cabecera Facturas Proveedores"
        OptionCheck60.Text = Traducs.Traducs.Traduc(1145)  '"Cabecera Facturas Proveedores"
        OptionCheck73.Text = Traducs.Traducs.Traduc(1145)  '"Cabecera Facturas Proveedores"
        EditorCheck39.Text = Traducs.Traducs.Traduc(1145)  '"Cabecera Facturas Proveedores"
        EditorCheck613.Text = Traducs.Traducs.Traduc(1145)  '"Cabecera Facturas Proveedores"
        EditorCheck852.Text = Traducs.Traducs.Traduc(1145)  '"Cabecera Facturas Proveedores"
        EditorCheck254.Text = Traducs.Traducs.Traduc(1145)  '"Cabecera Facturas Proveedores"
        EditorCheck405.Text = Traducs.Traducs.Traduc(1145)  '"Cabecera Facturas Proveedores"

        OptionCheck40.Text = Traducs.Traducs.Traduc(1146)  '"Líneas Facturas Clientes"
        OptionCheck68.Text = Traducs.Traducs.Traduc(1146)  '"Líneas Facturas Clientes"
        EditorCheck29.Text = Traducs.Traducs.Traduc(1146)  '"Líneas Facturas Clientes"
        EditorCheck56.Text = Traducs.Traducs.Traduc(1146)  '"Líneas Facturas Clientes"
        EditorCheck443.Text = Traducs.Traducs.Traduc(1146)  '"Líneas Facturas Clientes"
        EditorCheck672.Text = Traducs.Traducs.Traduc(1146)  '"Líneas Facturas Clientes"
        EditorCheck174.Text = Traducs.Traducs.Traduc(1146)  '"Líneas Facturas Clientes"
        EditorCheck315.Text = Traducs.Traducs.Traduc(1146)  '"Líneas Facturas Clientes"

        OptionCheck45.Text = Traducs.Traducs.Traduc(3067)  '"Líneas Facturas Proveedores"
        EditorCheck28.Text = Traducs.Traducs.Traduc(3067)  '"Líneas Facturas Proveedores"
        EditorCheck383.Text = Traducs.Traducs.Traduc(3067)  '"Líneas Facturas Proveedores"
        EditorCheck612.Text = Traducs.Traducs.Traduc(3067)  '"Líneas Facturas Proveedores"

        OptionCheck38.Text = Traducs.Traducs.Traduc(123)  '"Cuentas"
        EditorCheck692.Text = Traducs.Traducs.Traduc(123)  '"Cuentas"

        OptionCheck32.Text = Traducs.Traducs.Traduc(1158)  '"Presupuestos Clientes"
        OptionCheck58.Text = Traducs.Traducs.Traduc(1158)  '"Presupuestos Clientes"
        OptionCheck71.Text = Traducs.Traducs.Traduc(1158)  '"Presupuestos Clientes"
        EditorCheck37.Text = Traducs.Traducs.Traduc(1158)  '"Presupuestos Clientes"
        EditorCheck603.Text = Traducs.Traducs.Traduc(1158)  '"Presupuestos Clientes"
        EditorCheck842.Text = Traducs.Traducs.Traduc(1158)  '"Presupuestos Clientes"
        EditorCheck234.Text = Traducs.Traducs.Traduc(1158)  '"Presupuestos Clientes"
        EditorCheck395.Text = Traducs.Traducs.Traduc(1158)  '"Presupuestos Clientes"

        OptionCheck41.Text = Traducs.Traducs.Traduc(1160)  '"Pedidos Clientes"
        OptionCheck70.Text = Traducs.Traducs.Traduc(1160)  '"Pedidos Clientes"
        EditorCheck433.Text = Traducs.Traducs.Traduc(1160)  '"Pedidos Clientes"
        EditorCheck662.Text = Traducs.Traducs.Traduc(1160)  '"Pedidos Clientes"
        EditorCheck305.Text = Traducs.Traducs.Traduc(1160)  '"Pedidos Clientes"

        EditorCheck67.Text = Traducs.Traducs.Traduc(1162)  '"Albaranes Clientes (Cabece)"
        EditorCheck68.Text = Traducs.Traducs.Traduc(1162)  '"Albaranes Clientes (Cabece)"
        EditorCheck75.Text = Traducs.Traducs.Traduc(1162)  '"Albaranes Clientes (Cabece)"
        EditorCheck69.Text = Traducs.Traducs.Traduc(1162)  '"Albaranes Clientes (Cabece)"
        EditorCheck333.Text = Traducs.Traducs.Traduc(1162)  '"Albaranes Clientes (Cabece)"
        EditorCheck562.Text = Traducs.Traducs.Traduc(1162)  '"Albaranes Clientes (Cabece)"
        EditorCheck124.Text = Traducs.Traducs.Traduc(1162)  '"Albaranes Clientes (Cabece)"

        ' This block mixes two keys. The controls without a trailing note get 13859, and the three
        ' with the note get 1208. Moving a line between them changes which text that control
        ' shows.
        EditorCheck76.Text = Traducs.Traducs.Traduc(13859)
        EditorCheck77.Text = Traducs.Traducs.Traduc(13859)
        EditorCheck78.Text = Traducs.Traducs.Traduc(13859)
        EditorCheck423.Text = Traducs.Traducs.Traduc(1208)  'Albaranes Clientes Lineas
        OptionCheck42.Text = Traducs.Traducs.Traduc(1208)  'Albaranes Clientes Lineas
        EditorCheck652.Text = Traducs.Traducs.Traduc(1208)  'Albaranes Clientes Lineas
        EditorCheck104.Text = Traducs.Traducs.Traduc(13859)
        EditorCheck295.Text = Traducs.Traducs.Traduc(13859)

        OptionCheck13.Text = Traducs.Traducs.Traduc(1166)  '"Expediciones"
        OptionCheck61.Text = Traducs.Traducs.Traduc(1166)  '"Expediciones"
        OptionCheck74.Text = Traducs.Traducs.Traduc(1166)  '"Expediciones"
        EditorCheck54.Text = Traducs.Traducs.Traduc(1166)  '"Expediciones"
        EditorCheck623.Text = Traducs.Traducs.Traduc(1166)  '"Expediciones"
        EditorCheck862.Text = Traducs.Traducs.Traduc(1166)  '"Expediciones"
        EditorCheck154.Text = Traducs.Traducs.Traduc(1166)  '"Expediciones"
        EditorCheck415.Text = Traducs.Traducs.Traduc(1166)  '"Expediciones"

        OptionCheck50.Text = Traducs.Traducs.Traduc(229)  '"Traspasos"
        EditorCheck47.Text = Traducs.Traducs.Traduc(229)  '"Traspasos"
        EditorCheck334.Text = Traducs.Traducs.Traduc(229)  '"Traspasos"

        OptionCheck1.Text = Traducs.Traducs.Traduc(1179)  '"Remisiones a Comercial"
        EditorCheck09.Text = Traducs.Traducs.Traduc(1179)  '"Remisiones a Comercial"
        EditorCheck073.Text = Traducs.Traducs.Traduc(1179)  '"Remisiones a Comercial"
        EditorCheck723.Text = Traducs.Traducs.Traduc(1179)  '"Remisiones a Comercial"

        ' Uses key 229, the same as OptionCheck50, EditorCheck47 and EditorCheck334 above, so it
        ' shows the same caption as that group.
        EditorCheck475.Text = Traducs.Traducs.Traduc(229)  '"Traspasos"

        ' The notes spell the word two ways, but all five lines pass the same key 1178.
        EditorCheck61.Text = Traducs.Traducs.Traduc(1178)  '"Líneas de Albanes Clientes"
        EditorCheck63.Text = Traducs.Traducs.Traduc(1178)  '"Líneas de Albanes Clientes"
        EditorCheck65.Text = Traducs.Traducs.Traduc(1178)  '"Líneas de Albaranes Clientes"
        EditorCheck343.Text = Traducs.Traducs.Traduc(1178)  '"Líneas de Albaranes Clientes"
        EditorCheck572.Text = Traducs.Traducs.Traduc(1178)  '"Líneas de Albaranes Clientes"

        OptionCheck2.Text = Traducs.Traducs.Traduc(1180)  '"Líneas de Remisiones a Comercial"
        EditorCheck10.Text = Traducs.Traducs.Traduc(1180)  '"Líneas de Remisiones a Comercial"
        EditorCheck733.Text = Traducs.Traducs.Traduc(1180)  '"Líneas de Remisiones a Comercial"
        EditorCheck083.Text = Traducs.Traducs.Traduc(1180)  '"Líneas de Remisiones a Comercial"

        EditorCheck44.Text = Traducs.Traducs.Traduc(3068)  '"Docu. a Ctas "prefijo_docu""

        ' OptionCheck67 takes key 3069, while the next four lines use 3070. The last two use 3068,
        ' the same key as EditorCheck44 just above.
        OptionCheck67.Text = Traducs.Traducs.Traduc(3069)
        OptionCheck20.Text = Traducs.Traducs.Traduc(3070)  'Dctos. a Ctas Proveedor Cab
        EditorCheck04.Text = Traducs.Traducs.Traduc(3070)  'Dctos. a Ctas Proveedor Cab
        EditorCheck693.Text = Traducs.Traducs.Traduc(3070)  'Dctos. a Ctas Proveedor Cab
        EditorCheck043.Text = Traducs.Traducs.Traduc(3070)  'Dctos. a Ctas Proveedor Cab
        EditorCheck304.Text = Traducs.Traducs.Traduc(3068)  '"Docu. a Ctas "prefijo_docu""
        EditorCheck465.Text = Traducs.Traducs.Traduc(3068)  '"Docu. a Ctas "prefijo_docu""

        EditorCheck40.Text = Traducs.Traducs.Traduc(1181)  '"Presupuestos Proveedor"
        OptionCheck77.Text = Traducs.Traducs.Traduc(1181)  '"Presupuestos Proveedor"
        EditorCheck653.Text = Traducs.Traducs.Traduc(1181)  '"Presupuestos Proveedor"
        OptionCheck16.Text = Traducs.Traducs.Traduc(1181)  '"Presupuestos Proveedor"
        EditorCheck892.Text = Traducs.Traducs.Traduc(1181)  '"Presupuestos Proveedor"
        OptionCheck63.Text = Traducs.Traducs.Traduc(1181)  '"Presupuestos Proveedor"
        EditorCheck264.Text = Traducs.Traducs.Traduc(1181)  '"Presupuestos Proveedor"
        EditorCheck445.Text = Traducs.Traducs.Traduc(1181)  '"Presupuestos Proveedor"

        EditorCheck122.Text = Traducs.Traducs.Traduc(15295)  '"Datos Importación"
        EditorCheck112.Text = Traducs.Traducs.Traduc(15295)  '"Datos Importación"
        EditorCheck253.Text = Traducs.Traducs.Traduc(15295)  '"Datos Importación"
        EditorCheck092.Text = Traducs.Traducs.Traduc(15295)  '"Datos Importación"
        EditorCheck452.Text = Traducs.Traducs.Traduc(15295)  '"Datos Importación"
        EditorCheck102.Text = Traducs.Traducs.Traduc(15295)  '"Datos Importación"
        EditorCheck064.Text = Traducs.Traducs.Traduc(15295)  '"Datos Importación"
        EditorCheck245.Text = Traducs.Traducs.Traduc(15295)  '"Datos Importación"

        ' Same key 123 as OptionCheck38 and EditorCheck692 near the top of the method.
        EditorCheck015.Text = Traducs.Traducs.Traduc(123)  '"Cuentas"

        EditorCheck312.Text = Traducs.Traducs.Traduc(20235)  'Kardex detallado
        EditorCheck292.Text = Traducs.Traducs.Traduc(20235)  'Kardex detallado
        EditorCheck203.Text = Traducs.Traducs.Traduc(20235)  'Kardex detallado
        EditorCheck252.Text = Traducs.Traducs.Traduc(20235)  'Kardex detallado
        EditorCheck382.Text = Traducs.Traducs.Traduc(20235)  'Kardex detallado
        EditorCheck272.Text = Traducs.Traducs.Traduc(20235)  'Kardex detallado
        EditorCheck044.Text = Traducs.Traducs.Traduc(20235)  'Kardex detallado

        EditorCheck352.Text = Traducs.Traducs.Traduc(20428)  'Líneas de Kardex detallado
        EditorCheck342.Text = Traducs.Traducs.Traduc(20428)  'Líneas de Kardex detallado
        EditorCheck183.Text = Traducs.Traducs.Traduc(20428)  'Líneas de Kardex detallado
        EditorCheck322.Text = Traducs.Traducs.Traduc(20428)  'Líneas de Kardex detallado
        EditorCheck362.Text = Traducs.Traducs.Traduc(20428)  'Líneas de Kardex detallado
        EditorCheck332.Text = Traducs.Traducs.Traduc(20428)  'Líneas de Kardex detallado
        EditorCheck024.Text = Traducs.Traducs.Traduc(20428)  'Líneas de Kardex detallado

        OptionCheck43.Text = Traducs.Traducs.Traduc(1182)  '"Presupuestos Clientes Cabece"
        OptionCheck57.Text = Traducs.Traducs.Traduc(1182)  '"Presupuestos Clientes Cabece"
        EditorCheck27.Text = Traducs.Traducs.Traduc(1182)  '"Presupuestos Clientes Cabece"
        EditorCheck36.Text = Traducs.Traducs.Traduc(1182)  '"Presupuestos Clientes Cabece"
        EditorCheck403.Text = Traducs.Traducs.Traduc(1182)  '"Presupuestos Clientes Cabece"
        EditorCheck632.Text = Traducs.Traducs.Traduc(1182)  '"Presupuestos Clientes Cabece"
        EditorCheck224.Text = Traducs.Traducs.Traduc(1182)  '"Presupuestos Clientes Cabece"
        EditorCheck275.Text = Traducs.Traducs.Traduc(1182)  '"Presupuestos Clientes Cabece"

        OptionCheck3.Text = Traducs.Traducs.Traduc(1185)  '"Remisiones a Comercial Linea Movi"
        EditorCheck11.Text = Traducs.Traducs.Traduc(1185)  '"Remisiones a Comercial Linea Movi"
        EditorCheck743.Text = Traducs.Traducs.Traduc(1185)  '"Remisiones a Comercial Linea Movi"
        EditorCheck093.Text = Traducs.Traducs.Traduc(1185)  '"Remisiones a Comercial Linea Movi"

        OptionCheck21.Text = Traducs.Traducs.Traduc(3071)  'Facturas Proveedores REAGP
        EditorCheck05.Text = Traducs.Traducs.Traduc(3071)  'Facturas Proveedores REAGP
        EditorCheck703.Text = Traducs.Traducs.Traduc(3071)  'Facturas Proveedores REAGP
        EditorCheck053.Text = Traducs.Traducs.Traduc(3071)  'Facturas Proveedores REAGP

        OptionCheck22.Text = Traducs.Traducs.Traduc(3072)  'Líneas de Facturas Proveedores REAGP
        EditorCheck06.Text = Traducs.Traducs.Traduc(3072)  'Líneas de Facturas Proveedores REAGP
        EditorCheck713.Text = Traducs.Traducs.Traduc(3072)  'Líneas de Facturas Proveedores REAGP
        EditorCheck063.Text = Traducs.Traducs.Traduc(3072)  'Líneas de Facturas Proveedores REAGP

        EditorCheck232.Text = Traducs.Traducs.Traduc(13153)  'Reservas
        EditorCheck223.Text = Traducs.Traducs.Traduc(13153)  'Reservas
        EditorCheck212.Text = Traducs.Traducs.Traduc(13153)  'Reservas
        EditorCheck402.Text = Traducs.Traducs.Traduc(13153)  'Reservas

        EditorCheck282.Text = Traducs.Traducs.Traduc(20236)  'Reservas detallado
        EditorCheck302.Text = Traducs.Traducs.Traduc(20236)  'Reservas detallado
        EditorCheck193.Text = Traducs.Traducs.Traduc(20236)  'Reservas detallado
        EditorCheck242.Text = Traducs.Traducs.Traduc(20236)  'Reservas detallado
        EditorCheck372.Text = Traducs.Traducs.Traduc(20236)  'Reservas detallado
        EditorCheck262.Text = Traducs.Traducs.Traduc(20236)  'Reservas detallado
        EditorCheck034.Text = Traducs.Traducs.Traduc(20236)  'Reservas detallado

        ' These four controls are assigned again further down with key 16044. Because that later
        ' block runs after this one, editing only these lines leaves what they show unchanged.
        EditorCheck222.Text = Traducs.Traducs.Traduc(16057)  'Costes por Almacen
        EditorCheck213.Text = Traducs.Traducs.Traduc(16057)  'Costes por Almacen
        EditorCheck202.Text = Traducs.Traducs.Traduc(16057)  'Costes por Almacen
        EditorCheck392.Text = Traducs.Traducs.Traduc(16057)  'Costes por Almacen

        OptionCheck33.Text = Traducs.Traducs.Traduc(892)  '"Trabajos"
        OptionCheck54.Text = Traducs.Traducs.Traduc(892)  '"Trabajos"
        EditorCheck17.Text = Traducs.Traducs.Traduc(892)  '"Trabajos"
        EditorCheck52.Text = Traducs.Traducs.Traduc(892)  '"Trabajos"
        EditorCheck493.Text = Traducs.Traducs.Traduc(892)  '"Trabajos"
        EditorCheck732.Text = Traducs.Traducs.Traduc(892)  '"Trabajos"
        EditorCheck194.Text = Traducs.Traducs.Traduc(892)  '"Trabajos"
        ' The key switches to 1192 at OptionCheck14, with no blank line after the 892 group above
        ' it.
        OptionCheck14.Text = Traducs.Traducs.Traduc(1192)  'Partes de trabajo
        OptionCheck75.Text = Traducs.Traducs.Traduc(1192)  'Partes de trabajo
        EditorCheck633.Text = Traducs.Traducs.Traduc(1192)  'Partes de trabajo
        EditorCheck872.Text = Traducs.Traducs.Traduc(1192)  'Partes de trabajo
        EditorCheck425.Text = Traducs.Traducs.Traduc(1192)  'Partes de trabajo

        OptionCheck19.Text = Traducs.Traducs.Traduc(509)  'Facturas de Venta Recurrente
        OptionCheck66.Text = Traducs.Traducs.Traduc(509)  'Facturas de Venta Recurrente
        EditorCheck03.Text = Traducs.Traducs.Traduc(509)  'Facturas de Venta Recurrente
        EditorCheck43.Text = Traducs.Traducs.Traduc(509)  'Facturas de Venta Recurrente
        EditorCheck683.Text = Traducs.Traducs.Traduc(509)  'Facturas de Venta Recurrente
        EditorCheck033.Text = Traducs.Traducs.Traduc(509)  'Facturas de Venta Recurrente
        EditorCheck294.Text = Traducs.Traducs.Traduc(509)  'Facturas de Venta Recurrente

        ' Not every line here shares a key. EditorCheck42, 673, GALVONIA.WelraNor.Special.Interop.CommonObject and 284 get 3073, while
        ' OptionCheck18, OptionCheck65 and EditorCheck02 get 1194.
        EditorCheck42.Text = Traducs.Traducs.Traduc(3073)
        OptionCheck18.Text = Traducs.Traducs.Traduc(1194)  'Facuras de Compra Recurrente
        OptionCheck65.Text = Traducs.Traducs.Traduc(1194)  'Facuras de Compra Recurrente
        EditorCheck02.Text = Traducs.Traducs.Traduc(1194)  'Facuras de Compra Recurrente
        EditorCheck673.Text = Traducs.Traducs.Traduc(3073)
        EditorCheck023.Text = Traducs.Traducs.Traduc(3073)
        EditorCheck284.Text = Traducs.Traducs.Traduc(3073)

        OptionCheck35.Text = Traducs.Traducs.Traduc(1195)  'Almacen Reservas
        OptionCheck49.Text = Traducs.Traducs.Traduc(1195)  'Almacen Reservas
        EditorCheck08.Text = Traducs.Traducs.Traduc(1195)  'Almacen Reservas
        EditorCheck46.Text = Traducs.Traducs.Traduc(1195)  'Almacen Reservas
        EditorCheck483.Text = Traducs.Traducs.Traduc(1195)  'Almacen Reservas
        EditorCheck722.Text = Traducs.Traducs.Traduc(1195)  'Almacen Reservas
        EditorCheck324.Text = Traducs.Traducs.Traduc(1195)  'Almacen Reservas
        EditorCheck345.Text = Traducs.Traducs.Traduc(1195)  'Almacen Reservas

        ' Tabs are reached by position, so the tab collection must hold at least four tabs when
        ' this runs. With fewer, the index fails and the method stops before the captions that
        ' follow. Reordering the tabs does not change anything here, since all four get the same
        ' key 2875.
        TabSet.Tabs(0).Text = Traducs.Traducs.Traduc(2875) 'Diario
        TabSet.Tabs(1).Text = Traducs.Traducs.Traduc(2875) 'Diario
        TabSet.Tabs(2).Text = Traducs.Traducs.Traduc(2875) 'Diario
        TabSet.Tabs(3).Text = Traducs.Traducs.Traduc(2875) 'Diario

        ' Three keys are interleaved in this group. EditorCheck833 alone gets 1202. OptionCheck51,
        ' EditorCheck48, 344 and 485 get 242. The rest get 1204.
        EditorCheck833.Text = Traducs.Traducs.Traduc(1202)  'Calc. Anális. Albaranes Abonos Clientes
        OptionCheck51.Text = Traducs.Traducs.Traduc(242)
        EditorCheck48.Text = Traducs.Traducs.Traduc(242)
        OptionCheck4.Text = Traducs.Traducs.Traduc(1204)  'Calc. Anális. Expediciones
        EditorCheck12.Text = Traducs.Traducs.Traduc(1204)  'Calc. Anális. Expediciones
        EditorCheck103.Text = Traducs.Traducs.Traduc(1204)  'Calc. Anális. Expediciones
        EditorCheck344.Text = Traducs.Traducs.Traduc(242)
        EditorCheck753.Text = Traducs.Traducs.Traduc(1204)  'Calc. Anális. Expediciones
        EditorCheck485.Text = Traducs.Traducs.Traduc(242)
        OptionCheck5.Text = Traducs.Traducs.Traduc(1205)  'Calc. Anális. Eventos
        EditorCheck13.Text = Traducs.Traducs.Traduc(1205)  'Calc. Anális. Eventos
        EditorCheck763.Text = Traducs.Traducs.Traduc(1205)  'Calc. Anális. Eventos
        EditorCheck113.Text = Traducs.Traducs.Traduc(1205)  'Calc. Anális. Eventos
        OptionCheck6.Text = Traducs.Traducs.Traduc(1206)  'Calc. Anális. Traspasos
        EditorCheck14.Text = Traducs.Traducs.Traduc(1206)  'Calc. Anális. Traspasos
        EditorCheck773.Text = Traducs.Traducs.Traduc(1206)  'Calc. Anális. Traspasos
        EditorCheck123.Text = Traducs.Traducs.Traduc(1206)  'Calc. Anális. Traspasos

        OptionCheck44.Text = Traducs.Traducs.Traduc(1207)  'Calc. Anális. Albaranes
        OptionCheck48.Text = Traducs.Traducs.Traduc(1207)  'Calc. Anális. Albaranes
        EditorCheck07.Text = Traducs.Traducs.Traduc(1207)  'Calc. Anális. Albaranes
        EditorCheck45.Text = Traducs.Traducs.Traduc(1207)  'Calc. Anális. Albaranes
        EditorCheck642.Text = Traducs.Traducs.Traduc(1207)  'Calc. Anális. Albaranes
        EditorCheck314.Text = Traducs.Traducs.Traduc(1207)  'Calc. Anális. Albaranes
        EditorCheck413.Text = Traducs.Traducs.Traduc(1207)  'Calc. Anális. Albaranes
        EditorCheck285.Text = Traducs.Traducs.Traduc(1207)  'Calc. Anális. Albaranes

        ' Toolbar buttons are translated in this method as well. ToolBarButton2 gets key 601 here,
        ' and ToolBarButton1 gets key 606 further down.
        ToolBarButton2.Text = Traducs.Traducs.Traduc(601)  'Gastos
        EditorCheck873.Text = Traducs.Traducs.Traduc(1209)  'Calc. Anális. Gastos

        OptionCheck46.Text = Traducs.Traducs.Traduc(1211)  'Calc. Anális. Ctas. Clientes
        OptionCheck56.Text = Traducs.Traducs.Traduc(1211)  'Calc. Anális. Ctas. Clientes
        EditorCheck26.Text = Traducs.Traducs.Traduc(1211)  'Calc. Anális. Ctas. Clientes
        EditorCheck35.Text = Traducs.Traducs.Traduc(1211)  'Calc. Anális. Ctas. Clientes
        EditorCheck393.Text = Traducs.Traducs.Traduc(1211)  'Calc. Anális. Ctas. Clientes
        EditorCheck622.Text = Traducs.Traducs.Traduc(1211)  'Calc. Anális. Ctas. Clientes
        EditorCheck214.Text = Traducs.Traducs.Traduc(1211)  'Calc. Anális. Ctas. Clientes
        EditorCheck265.Text = Traducs.Traducs.Traduc(1211)  'Calc. Anális. Ctas. Clientes

        EditorCheck31.Text = Traducs.Traducs.Traduc(3074)  'Calc. Anális. Facturas
        EditorCheck33.Text = Traducs.Traducs.Traduc(3074)  'Calc. Anális. Facturas
        ' EditorCheck53, 32 and 144 take 3078 among controls that take 3074. Each note describes
        ' only the key on its own line.
        EditorCheck53.Text = Traducs.Traducs.Traduc(3078)  'Calc. Anális. Facturas Proveedores REAGP
        EditorCheck32.Text = Traducs.Traducs.Traduc(3078)  'Calc. Anális. Facturas Proveedores REAGP
        EditorCheck592.Text = Traducs.Traducs.Traduc(3074)  'Calc. Anális. Facturas
        EditorCheck363.Text = Traducs.Traducs.Traduc(3074)  'Calc. Anális. Facturas
        EditorCheck144.Text = Traducs.Traducs.Traduc(3078)  'Calc. Anális. Facturas Proveedores REAGP

        OptionCheck47.Text = Traducs.Traducs.Traduc(3075)  'Calc. Anális. Presupuestos 
        ' EditorCheck85, 88 and 86 take 13863, not the 3075 used by the noted lines around them.
        EditorCheck85.Text = Traducs.Traducs.Traduc(13863)
        EditorCheck88.Text = Traducs.Traducs.Traduc(13863)
        EditorCheck373.Text = Traducs.Traducs.Traduc(3075)  'Calc. Anális. Presupuestos
        EditorCheck602.Text = Traducs.Traducs.Traduc(3075)  'Calc. Anális. Presupuestos
        EditorCheck86.Text = Traducs.Traducs.Traduc(13863)
        EditorCheck084.Text = Traducs.Traducs.Traduc(3075)  'Calc. Anális. Presupuestos

        EditorCheck34.Text = Traducs.Traducs.Traduc(3076)  'Calc. Anális. Ventas
        OptionCheck23.Text = Traducs.Traducs.Traduc(3077)  'Calc. Anális. Líneas Ventas
        OptionCheck55.Text = Traducs.Traducs.Traduc(3077)  'Calc. Anális. Líneas Ventas
        EditorCheck18.Text = Traducs.Traducs.Traduc(3077)  'Calc. Anális. Líneas Ventas
        EditorCheck513.Text = Traducs.Traducs.Traduc(3077)  'Calc. Anális. Líneas Ventas
        EditorCheck204.Text = Traducs.Traducs.Traduc(3077)  'Calc. Anális. Líneas Ventas
        EditorCheck752.Text = Traducs.Traducs.Traduc(3077)  'Calc. Anális. Líneas Ventas
        EditorCheck365.Text = Traducs.Traducs.Traduc(3077)  'Calc. Anális. Líneas Ventas

        OptionCheck15.Text = Traducs.Traducs.Traduc(988)  'Calc. Anális. Trabajos
        OptionCheck62.Text = Traducs.Traducs.Traduc(988)  'Calc. Anális. Trabajos
        OptionCheck76.Text = Traducs.Traducs.Traduc(988)  'Calc. Anális. Trabajos
        EditorCheck55.Text = Traducs.Traducs.Traduc(988)  'Calc. Anális. Trabajos
        EditorCheck882.Text = Traducs.Traducs.Traduc(988)  'Calc. Anális. Trabajos
        EditorCheck643.Text = Traducs.Traducs.Traduc(988)  'Calc. Anális. Trabajos
        EditorCheck164.Text = Traducs.Traducs.Traduc(988)  'Calc. Anális. Trabajos
        EditorCheck435.Text = Traducs.Traducs.Traduc(988)  'Calc. Anális. Trabajos

        EditorCheck823.Text = Traducs.Traducs.Traduc(1220)  'Calc. Anális. Recib Acum.
        ' Key 3079 is used again lower down for EditorCheck91, so these captions always match that
        ' one.
        OptionCheck8.Text = Traducs.Traducs.Traduc(3079)  'Expediciones Rower
        EditorCheck143.Text = Traducs.Traducs.Traduc(3079)  'Expediciones Rower
        OptionCheck36.Text = Traducs.Traducs.Traduc(1225)  'Kardex Calc. Anális. 
        ' The unnoted lines in this group pass key 1225 just like the noted ones.
        EditorCheck022.Text = Traducs.Traducs.Traduc(1225)
        EditorCheck032.Text = Traducs.Traducs.Traduc(1225)
        EditorCheck473.Text = Traducs.Traducs.Traduc(1225)  'Kardex Calc. Anális. 
        EditorCheck712.Text = Traducs.Traducs.Traduc(1225)  'Kardex Calc. Anális. 
        EditorCheck012.Text = Traducs.Traducs.Traduc(1225)
        EditorCheck074.Text = Traducs.Traducs.Traduc(1225)  'Kardex Calc. Anális. 
        EditorCheck335.Text = Traducs.Traducs.Traduc(1225)  'Kardex Calc. Anális. 

        OptionCheck25.Text = Traducs.Traducs.Traduc(1226)  'Calc. Anális. Reservas
        EditorCheck20.Text = Traducs.Traducs.Traduc(1226)  'Calc. Anális. Reservas
        EditorCheck533.Text = Traducs.Traducs.Traduc(1226)  'Calc. Anális. Reservas
        EditorCheck772.Text = Traducs.Traducs.Traduc(1226)  'Calc. Anális. Reservas

        OptionCheck34.Text = Traducs.Traducs.Traduc(1230)  'Calc. Anális. Recepciones / Devoluciones 
        OptionCheck59.Text = Traducs.Traducs.Traduc(1230)  'Calc. Anális. Recepciones / Devoluciones 
        OptionCheck72.Text = Traducs.Traducs.Traduc(1230)  'Calc. Anális. Recepciones / Devoluciones 
        EditorCheck38.Text = Traducs.Traducs.Traduc(1230)  'Calc. Anális. Recepciones / Devoluciones 
        EditorCheck503.Text = Traducs.Traducs.Traduc(1230)  'Calc. Anális. Recepciones / Devoluciones 
        EditorCheck742.Text = Traducs.Traducs.Traduc(1230)  'Calc. Anális. Recepciones / Devoluciones 
        EditorCheck244.Text = Traducs.Traducs.Traduc(1230)  'Calc. Anális. Recepciones / Devoluciones 
        EditorCheck355.Text = Traducs.Traducs.Traduc(1230)  'Calc. Anális. Recepciones / Devoluciones 


        OptionCheck29.Text = Traducs.Traducs.Traduc(1244)  'Calc. Anális. Dctos Prove
        EditorCheck23.Text = Traducs.Traducs.Traduc(1244)  'Calc. Anális. Dctos Prove
        EditorCheck573.Text = Traducs.Traducs.Traduc(1244)  'Calc. Anális. Dctos Prove
        EditorCheck375.Text = Traducs.Traducs.Traduc(1244)  'Calc. Anális. Dctos Prove

        OptionCheck30.Text = Traducs.Traducs.Traduc(1245)  'Cabecera Facturas REAGP
        EditorCheck24.Text = Traducs.Traducs.Traduc(1245)  'Cabecera Facturas REAGP
        EditorCheck583.Text = Traducs.Traducs.Traduc(1245)  'Cabecera Facturas REAGP 
        EditorCheck822.Text = Traducs.Traducs.Traduc(1245)  'Cabecera Facturas REAGP
        EditorCheck385.Text = Traducs.Traducs.Traduc(1245)  'Cabecera Facturas REAGP

        ToolBarButton1.Text = Traducs.Traducs.Traduc(606)  'Datos Fiscales

        OptionCheck26.Text = Traducs.Traducs.Traduc(1249)  'Cabecera Albaranes Albaranes Rectificativos
        EditorCheck21.Text = Traducs.Traducs.Traduc(1249)  'Cabecera Albaranes Albaranes Rectificativos
        EditorCheck782.Text = Traducs.Traducs.Traduc(1249)  'Cabecera Albaranes Albaranes Rectificativos
        EditorCheck543.Text = Traducs.Traducs.Traduc(1249)  'Cabecera Albaranes Albaranes Rectificativos

        ' Literal text, not passed through Traduc. These five controls show "Packs" in every
        ' language, and switching language leaves them as they are.
        EditorCheck132.Text = "Packs"
        EditorCheck142.Text = "Packs"
        EditorCheck152.Text = "Packs"
        EditorCheck442.Text = "Packs"
        EditorCheck243.Text = "Packs"

        ' Key 1250 is used only by these four controls within this method.
        OptionCheck31.Text = Traducs.Traducs.Traduc(1250)
        EditorCheck25.Text = Traducs.Traducs.Traduc(1250)
        EditorCheck593.Text = Traducs.Traducs.Traduc(1250)
        EditorCheck832.Text = Traducs.Traducs.Traduc(1250)

        EditorCheck484.Text = Traducs.Traducs.Traduc(22025)
        EditorCheck494.Text = Traducs.Traducs.Traduc(22025)
        EditorCheck464.Text = Traducs.Traducs.Traduc(22025)
        EditorCheck474.Text = Traducs.Traducs.Traduc(22025)

        ' Keys 22026, 22027 and 22187 here are the same ones used in the block at the end of the
        ' method. Rewording any of these entries changes both places.
        EditorCheck504.Text = Traducs.Traducs.Traduc(22026)
        EditorCheck554.Text = Traducs.Traducs.Traduc(22027)
        EditorCheck694.Text = Traducs.Traducs.Traduc(22187)
        EditorCheck235.Text = Traducs.Traducs.Traduc(22027)
        EditorCheck225.Text = Traducs.Traducs.Traduc(22187)

        ' Key 19956 is shared with EditorCheck634 through 684 near the end of the method.
        EditorCheck624.Text = Traducs.Traducs.Traduc(19956)

        OptionCheck28.Text = Traducs.Traducs.Traduc(1275)
        EditorCheck22.Text = Traducs.Traducs.Traduc(1275)
        EditorCheck563.Text = Traducs.Traducs.Traduc(1275)
        EditorCheck802.Text = Traducs.Traducs.Traduc(1275)
        ' OptionCheck7 uses key 1278, the same as the six editor controls that follow after the
        ' blank line.
        OptionCheck7.Text = Traducs.Traducs.Traduc(1278)

        EditorCheck58.Text = Traducs.Traducs.Traduc(1278)
        EditorCheck59.Text = Traducs.Traducs.Traduc(1278)
        EditorCheck60.Text = Traducs.Traducs.Traduc(1278)
        EditorCheck783.Text = Traducs.Traducs.Traduc(1278)
        EditorCheck133.Text = Traducs.Traducs.Traduc(1278)
        EditorCheck134.Text = Traducs.Traducs.Traduc(1278)

        EditorCheck57.Text = Traducs.Traducs.Traduc(3080)

        OptionCheck27.Text = Traducs.Traducs.Traduc(1280)
        EditorCheck553.Text = Traducs.Traducs.Traduc(1280)
        EditorCheck792.Text = Traducs.Traducs.Traduc(1280)
        EditorCheck90.Text = Traducs.Traducs.Traduc(1280)

        OptionCheck11.Text = Traducs.Traducs.Traduc(1284)
        OptionCheck53.Text = Traducs.Traducs.Traduc(1284)
        EditorCheck16.Text = Traducs.Traducs.Traduc(1284)
        EditorCheck50.Text = Traducs.Traducs.Traduc(1284)
        EditorCheck173.Text = Traducs.Traducs.Traduc(1284)
        EditorCheck813.Text = Traducs.Traducs.Traduc(1284)
        EditorCheck364.Text = Traducs.Traducs.Traduc(1284)
        EditorCheck515.Text = Traducs.Traducs.Traduc(1284)

        OptionCheck39.Text = Traducs.Traducs.Traduc(13923)
        ' EditorCheck853 takes 3081, unlike the 13923 given to the rest of this group.
        EditorCheck853.Text = Traducs.Traducs.Traduc(3081)
        EditorCheck863.Text = Traducs.Traducs.Traduc(13923)
        EditorCheck453.Text = Traducs.Traducs.Traduc(13923)
        EditorCheck682.Text = Traducs.Traducs.Traduc(13923)
        EditorCheck843.Text = Traducs.Traducs.Traduc(13923)
        EditorCheck014.Text = Traducs.Traducs.Traduc(13923)

        OptionCheck37.Text = Traducs.Traducs.Traduc(1287)  'Trabajo Kardex
        OptionCheck69.Text = Traducs.Traducs.Traduc(1287)  'Trabajo Kardex
        EditorCheck30.Text = Traducs.Traducs.Traduc(1287)  'Trabajo Kardex
        EditorCheck51.Text = Traducs.Traducs.Traduc(1287)  'Trabajo Kardex
        EditorCheck702.Text = Traducs.Traducs.Traduc(1287)  'Trabajo Kardex
        EditorCheck463.Text = Traducs.Traducs.Traduc(1287)  'Trabajo Kardex
        EditorCheck184.Text = Traducs.Traducs.Traduc(1287)  'Trabajo Kardex
        EditorCheck325.Text = Traducs.Traducs.Traduc(1287)  'Trabajo Kardex

        EditorCheck62.Text = Traducs.Traducs.Traduc(1289)
        EditorCheck64.Text = Traducs.Traducs.Traduc(1289)
        EditorCheck66.Text = Traducs.Traducs.Traduc(1289)
        EditorCheck353.Text = Traducs.Traducs.Traduc(1289)
        EditorCheck582.Text = Traducs.Traducs.Traduc(1289)

        OptionCheck24.Text = Traducs.Traducs.Traduc(1298)  'Fichaje
        EditorCheck19.Text = Traducs.Traducs.Traduc(1298)  'Fichaje
        EditorCheck523.Text = Traducs.Traducs.Traduc(1298)  'Fichaje
        EditorCheck762.Text = Traducs.Traducs.Traduc(1298)  'Fichaje

        ' Three keys are interleaved here. OptionCheck52, EditorCheck49 and 354 get 14324.
        ' EditorCheck15, OptionCheck10, EditorCheck163, 803 and 505 get 14325. The rest get 14326.
        ' Check each line's key before editing it, not its neighbours.
        OptionCheck52.Text = Traducs.Traducs.Traduc(14324)
        EditorCheck15.Text = Traducs.Traducs.Traduc(14325)
        EditorCheck49.Text = Traducs.Traducs.Traduc(14324)
        OptionCheck10.Text = Traducs.Traducs.Traduc(14325)
        EditorCheck163.Text = Traducs.Traducs.Traduc(14325)
        EditorCheck803.Text = Traducs.Traducs.Traduc(14325)
        EditorCheck354.Text = Traducs.Traducs.Traduc(14324)
        EditorCheck105.Text = Traducs.Traducs.Traduc(14326)
        EditorCheck505.Text = Traducs.Traducs.Traduc(14325)
        OptionCheck9.Text = Traducs.Traducs.Traduc(14326)
        EditorCheck793.Text = Traducs.Traducs.Traduc(14326)
        EditorCheck153.Text = Traducs.Traducs.Traduc(14326)
        EditorCheck495.Text = Traducs.Traducs.Traduc(14326)

        ' Same key 3079 as OptionCheck8 and EditorCheck143.
        EditorCheck91.Text = Traducs.Traducs.Traduc(3079)

        EditorCheck74.Text = Traducs.Traducs.Traduc(1366)
        EditorCheck313.Text = Traducs.Traducs.Traduc(1366)
        EditorCheck542.Text = Traducs.Traducs.Traduc(1366)

        EditorCheck70.Text = Traducs.Traducs.Traduc(13725)
        EditorCheck71.Text = Traducs.Traducs.Traduc(13725)
        EditorCheck72.Text = Traducs.Traducs.Traduc(13725)
        EditorCheck73.Text = Traducs.Traducs.Traduc(13725)
        EditorCheck323.Text = Traducs.Traducs.Traduc(13725)
        EditorCheck114.Text = Traducs.Traducs.Traduc(13725)
        EditorCheck552.Text = Traducs.Traducs.Traduc(13725)

        EditorCheck80.Text = Traducs.Traducs.Traduc(1248)
        EditorCheck84.Text = Traducs.Traducs.Traduc(1248)
        EditorCheck87.Text = Traducs.Traducs.Traduc(1248)
        EditorCheck89.Text = Traducs.Traducs.Traduc(1248)
        EditorCheck293.Text = Traducs.Traducs.Traduc(1248)
        EditorCheck522.Text = Traducs.Traducs.Traduc(1248)
        EditorCheck094.Text = Traducs.Traducs.Traduc(1248)

        EditorCheck81.Text = Traducs.Traducs.Traduc(13861)
        EditorCheck83.Text = Traducs.Traducs.Traduc(13861)
        EditorCheck283.Text = Traducs.Traducs.Traduc(13861)
        EditorCheck512.Text = Traducs.Traducs.Traduc(13861)

        EditorCheck79.Text = Traducs.Traducs.Traduc(1281)
        EditorCheck82.Text = Traducs.Traducs.Traduc(1281)
        EditorCheck303.Text = Traducs.Traducs.Traduc(1281)
        EditorCheck532.Text = Traducs.Traducs.Traduc(1281)
        EditorCheck255.Text = Traducs.Traducs.Traduc(1281)
        ' From here each control takes its own key (3753, 13862, 15589, 15590 and 4703), so none
        ' of these five shares a caption with another line in this method.
        EditorCheck492.Text = Traducs.Traducs.Traduc(3753)
        EditorCheck482.Text = Traducs.Traducs.Traduc(13862)
        EditorCheck422.Text = Traducs.Traducs.Traduc(15589)
        EditorCheck412.Text = Traducs.Traducs.Traduc(15590)
        EditorCheck502.Text = Traducs.Traducs.Traduc(4703)

        EditorCheck042.Text = Traducs.Traducs.Traduc(14610)
        EditorCheck052.Text = Traducs.Traducs.Traduc(14610)
        EditorCheck273.Text = Traducs.Traducs.Traduc(14610)
        EditorCheck472.Text = Traducs.Traducs.Traduc(14610)

        ' Second assignment to EditorCheck202, 222, 213 and 392, which already got key 16057
        ' further up. Within this method the last assignment to a control is the one that stays,
        ' so these four show key 16044. A change to their caption takes effect only here, unless
        ' both blocks are moved together.
        EditorCheck202.Text = Traducs.Traducs.Traduc(16044)
        EditorCheck222.Text = Traducs.Traducs.Traduc(16044)
        EditorCheck213.Text = Traducs.Traducs.Traduc(16044)
        EditorCheck392.Text = Traducs.Traducs.Traduc(16044)

        EditorCheck072.Text = Traducs.Traducs.Traduc(14877)
        EditorCheck263.Text = Traducs.Traducs.Traduc(14877)
        EditorCheck062.Text = Traducs.Traducs.Traduc(14877)
        EditorCheck462.Text = Traducs.Traducs.Traduc(14877)

        EditorCheck082.Text = Traducs.Traducs.Traduc(15182) 'Historial

        EditorCheck162.Text = Traducs.Traducs.Traduc(15567) 'Correos
        EditorCheck172.Text = Traducs.Traducs.Traduc(15567) 'Correos
        EditorCheck182.Text = Traducs.Traducs.Traduc(15567) 'Correos
        EditorCheck192.Text = Traducs.Traducs.Traduc(15567) 'Correos
        EditorCheck233.Text = Traducs.Traducs.Traduc(15567) 'Correos
        EditorCheck432.Text = Traducs.Traducs.Traduc(15567) 'Correos
        EditorCheck054.Text = Traducs.Traducs.Traduc(15567) 'Correos

        ' From here to the end the key changes from line to line. Keys 22027 and 22187, and later
        ' 22026, come back in repeating runs. Each note names the entry for its own line only.
        EditorCheck025.Text = Traducs.Traducs.Traduc(22028) 'Cabecera Albaranes Proveedores
        EditorCheck374.Text = Traducs.Traducs.Traduc(22028) 'Cabecera Albaranes Proveedores
        EditorCheck384.Text = Traducs.Traducs.Traduc(22028) 'Cabecera Albaranes Proveedores
        EditorCheck394.Text = Traducs.Traducs.Traduc(22029) 'Líneas Albaranes Proveedores
        EditorCheck404.Text = Traducs.Traducs.Traduc(22029) 'Líneas Albaranes Proveedores
        EditorCheck414.Text = Traducs.Traducs.Traduc(22029) 'Líneas Albaranes Proveedores
        EditorCheck424.Text = Traducs.Traducs.Traduc(22029) 'Líneas Albaranes Proveedores
        EditorCheck584.Text = Traducs.Traducs.Traduc(22027) 'Remitos
        EditorCheck724.Text = Traducs.Traducs.Traduc(22187) 'Jerárquico
        EditorCheck434.Text = Traducs.Traducs.Traduc(22029) 'Líneas Albaranes Proveedores
        EditorCheck444.Text = Traducs.Traducs.Traduc(22029) 'Líneas Albaranes Proveedores
        EditorCheck454.Text = Traducs.Traducs.Traduc(22029) 'Líneas Albaranes Proveedores
        EditorCheck614.Text = Traducs.Traducs.Traduc(22027) 'Remitos
        EditorCheck754.Text = Traducs.Traducs.Traduc(22187) 'Jerárquico
        EditorCheck514.Text = Traducs.Traducs.Traduc(22026) 'Cabecera Remitos
        EditorCheck564.Text = Traducs.Traducs.Traduc(22027) 'Remitos
        EditorCheck704.Text = Traducs.Traducs.Traduc(22187) 'Jerárquico
        EditorCheck524.Text = Traducs.Traducs.Traduc(22026) 'Cabecera Remitos
        EditorCheck574.Text = Traducs.Traducs.Traduc(22027) 'Remitos
        EditorCheck714.Text = Traducs.Traducs.Traduc(22187) 'Jerárquico
        EditorCheck534.Text = Traducs.Traducs.Traduc(22026) 'Cabecera Remitos
        EditorCheck594.Text = Traducs.Traducs.Traduc(22027) 'Remitos
        EditorCheck734.Text = Traducs.Traducs.Traduc(22187) 'Jerárquico
        EditorCheck544.Text = Traducs.Traducs.Traduc(22026) 'Cabecera Remitos
        EditorCheck604.Text = Traducs.Traducs.Traduc(22027) 'Remitos
        EditorCheck744.Text = Traducs.Traducs.Traduc(22187) 'Jerárquico
        EditorCheck634.Text = Traducs.Traducs.Traduc(19956) 'Cabecera Albaranes
        EditorCheck644.Text = Traducs.Traducs.Traduc(19956) 'Cabecera Albaranes
        EditorCheck654.Text = Traducs.Traducs.Traduc(19956) 'Cabecera Albaranes
        EditorCheck664.Text = Traducs.Traducs.Traduc(19956) 'Cabecera Albaranes
        EditorCheck674.Text = Traducs.Traducs.Traduc(19956) 'Cabecera Albaranes
        EditorCheck684.Text = Traducs.Traducs.Traduc(19956) 'Cabecera Albaranes
        EditorCheck764.Text = Traducs.Traducs.Traduc(22188) 'Líneas Albaranes
        EditorCheck774.Text = Traducs.Traducs.Traduc(22188) 'Líneas Albaranes
        EditorCheck784.Text = Traducs.Traducs.Traduc(22188) 'Líneas Albaranes
        EditorCheck794.Text = Traducs.Traducs.Traduc(22188) 'Líneas Albaranes
        EditorCheck804.Text = Traducs.Traducs.Traduc(22188) 'Líneas Albaranes
        EditorCheck814.Text = Traducs.Traducs.Traduc(22188) 'Líneas Albaranes
        EditorCheck824.Text = Traducs.Traducs.Traduc(22188) 'Líneas Albaranes
        EditorCheck834.Text = Traducs.Traducs.Traduc(22189) 'Líneas Albaranes Abonos
        EditorCheck844.Text = Traducs.Traducs.Traduc(22189) 'Líneas Albaranes Abonos
        EditorCheck854.Text = Traducs.Traducs.Traduc(22189) 'Líneas Albaranes Abonos
        EditorCheck864.Text = Traducs.Traducs.Traduc(22189) 'Líneas Albaranes Abonos
        EditorCheck874.Text = Traducs.Traducs.Traduc(22189) 'Líneas Albaranes Abonos
        EditorCheck883.Text = Traducs.Traducs.Traduc(22189) 'Líneas Albaranes Abonos
        EditorCheck893.Text = Traducs.Traducs.Traduc(22189) 'Líneas Albaranes Abonos
        EditorCheck065.Text = Traducs.Traducs.Traduc(22493) 'Líneas Devoluciones Proveedora
        EditorCheck075.Text = Traducs.Traducs.Traduc(22493) 'Líneas Devoluciones Proveedora
        EditorCheck085.Text = Traducs.Traducs.Traduc(22493) 'Líneas Devoluciones Proveedora
        EditorCheck035.Text = Traducs.Traducs.Traduc(22493) 'Líneas Devoluciones Proveedora
        EditorCheck045.Text = Traducs.Traducs.Traduc(22493) 'Líneas Devoluciones Proveedora
        EditorCheck055.Text = Traducs.Traducs.Traduc(22493) 'Líneas Devoluciones Proveedora
        EditorCheck095.Text = Traducs.Traducs.Traduc(22493) 'Líneas Devoluciones Proveedora
        EditorCheck115.Text = Traducs.Traducs.Traduc(23050) 'Cabecera Movimientos Gestión
        EditorCheck125.Text = Traducs.Traducs.Traduc(23050) 'Cabecera Movimientos Gestión
        EditorCheck155.Text = Traducs.Traducs.Traduc(23050) 'Cabecera Movimientos Gestión
        EditorCheck165.Text = Traducs.Traducs.Traduc(23050) 'Cabecera Movimientos Gestión
        EditorCheck135.Text = Traducs.Traducs.Traduc(23050) 'Cabecera Movimientos Gestión
        EditorCheck145.Text = Traducs.Traducs.Traduc(23050) 'Cabecera Movimientos Gestión
        EditorCheck175.Text = Traducs.Traducs.Traduc(23050) 'Cabecera Movimientos Gestión
        EditorCheck185.Text = Traducs.Traducs.Traduc(23051) 'Líneas Movimientos Gestión
        EditorCheck195.Text = Traducs.Traducs.Traduc(23051) 'Líneas Movimientos Gestión
        EditorCheck205.Text = Traducs.Traducs.Traduc(23051) 'Líneas Movimientos Gestión
        ' Also fixed text outside the translation table. These two captions stay the same whatever
        ' language is active.
        EditorCheck525.Text = "Albaranes Balanza Emisor"
        EditorCheck535.Text = "Albaranes Balanza Emisor"

    End Sub

End Class
