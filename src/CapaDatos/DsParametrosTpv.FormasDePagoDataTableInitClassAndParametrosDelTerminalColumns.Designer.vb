Option Strict Off
Option Explicit On

Partial Public Class DsParametrosTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FormasDePagoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormasDePagoRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnTicketFactura As Global.System.Data.DataColumn
        
        Private columnOrdenEnPantalla As Global.System.Data.DataColumn
        
        Private columnNumeroEnTerminal As Global.System.Data.DataColumn
        
        Private columnSumar_Importe_Aviso_Caja As Global.System.Data.DataColumn
        
        Private columnPagos_No_Acumulables As Global.System.Data.DataColumn
        
        Private columnTipo_FP As Global.System.Data.DataColumn
        
        Private columnFormaPago_Destino As Global.System.Data.DataColumn
        
        Private columnTipo_FP_Destino As Global.System.Data.DataColumn
        
        Private columnTipo_Pasarela As Global.System.Data.DataColumn
        
        Private columnFP_SinCambio As Global.System.Data.DataColumn
        
        Private columnRecibo_Bancario As Global.System.Data.DataColumn
        
        Private columnEmitirVencimientos_SinRecibos As Global.System.Data.DataColumn
        
        Private columnActivar_Divisa_Gibraltar As Global.System.Data.DataColumn
        
        Private columnUnaLibra_x_Euros_Gibraltar As Global.System.Data.DataColumn
        
        Private columnTipo_Pasarela_Web As Global.System.Data.DataColumn
        
        Private columnNoAbrirCajon As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FormasDePagoRowChanging As FormasDePagoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FormasDePagoRowChanged As FormasDePagoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FormasDePagoRowDeleting As FormasDePagoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FormasDePagoRowDeleted As FormasDePagoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTicketFactura = New Global.System.Data.DataColumn("TicketFactura", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketFactura)
            Me.columnOrdenEnPantalla = New Global.System.Data.DataColumn("OrdenEnPantalla", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdenEnPantalla)
            Me.columnNumeroEnTerminal = New Global.System.Data.DataColumn("NumeroEnTerminal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroEnTerminal)
            Me.columnSumar_Importe_Aviso_Caja = New Global.System.Data.DataColumn("Sumar_Importe_Aviso_Caja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumar_Importe_Aviso_Caja)
            Me.columnPagos_No_Acumulables = New Global.System.Data.DataColumn("Pagos_No_Acumulables", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagos_No_Acumulables)
            Me.columnTipo_FP = New Global.System.Data.DataColumn("Tipo_FP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_FP)
            Me.columnFormaPago_Destino = New Global.System.Data.DataColumn("FormaPago_Destino", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago_Destino)
            Me.columnTipo_FP_Destino = New Global.System.Data.DataColumn("Tipo_FP_Destino", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_FP_Destino)
            Me.columnTipo_Pasarela = New Global.System.Data.DataColumn("Tipo_Pasarela", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Pasarela)
            Me.columnFP_SinCambio = New Global.System.Data.DataColumn("FP_SinCambio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFP_SinCambio)
            Me.columnRecibo_Bancario = New Global.System.Data.DataColumn("Recibo_Bancario", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Bancario)
            Me.columnEmitirVencimientos_SinRecibos = New Global.System.Data.DataColumn("EmitirVencimientos_SinRecibos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitirVencimientos_SinRecibos)
            Me.columnActivar_Divisa_Gibraltar = New Global.System.Data.DataColumn("Activar_Divisa_Gibraltar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Divisa_Gibraltar)
            Me.columnUnaLibra_x_Euros_Gibraltar = New Global.System.Data.DataColumn("UnaLibra_x_Euros_Gibraltar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnaLibra_x_Euros_Gibraltar)
            Me.columnTipo_Pasarela_Web = New Global.System.Data.DataColumn("Tipo_Pasarela_Web", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Pasarela_Web)
            Me.columnNoAbrirCajon = New Global.System.Data.DataColumn("NoAbrirCajon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoAbrirCajon)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnTicketFactura.AllowDBNull = false
            Me.columnTicketFactura.DefaultValue = true
            Me.columnOrdenEnPantalla.DefaultValue = CType(0,Short)
            Me.columnNumeroEnTerminal.AllowDBNull = false
            Me.columnNumeroEnTerminal.DefaultValue = CType(0,Short)
            Me.columnSumar_Importe_Aviso_Caja.AllowDBNull = false
            Me.columnPagos_No_Acumulables.AllowDBNull = false
            Me.columnTipo_FP.AllowDBNull = false
            Me.columnFormaPago_Destino.AllowDBNull = false
            Me.columnTipo_Pasarela.AllowDBNull = false
            Me.columnFP_SinCambio.AllowDBNull = false
            Me.columnRecibo_Bancario.AllowDBNull = false
            Me.columnEmitirVencimientos_SinRecibos.AllowDBNull = false
            Me.columnActivar_Divisa_Gibraltar.AllowDBNull = false
            Me.columnUnaLibra_x_Euros_Gibraltar.AllowDBNull = false
            Me.columnTipo_Pasarela_Web.AllowDBNull = false
            Me.columnNoAbrirCajon.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFormasDePagoRow() As FormasDePagoRow
            Return CType(Me.NewRow,FormasDePagoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormasDePagoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormasDePagoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FormasDePagoRowChangedEvent) Is Nothing) Then
                RaiseEvent FormasDePagoRowChanged(Me, New FormasDePagoRowChangeEvent(CType(e.Row,FormasDePagoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FormasDePagoRowChangingEvent) Is Nothing) Then
                RaiseEvent FormasDePagoRowChanging(Me, New FormasDePagoRowChangeEvent(CType(e.Row,FormasDePagoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FormasDePagoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FormasDePagoRowDeleted(Me, New FormasDePagoRowChangeEvent(CType(e.Row,FormasDePagoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FormasDePagoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FormasDePagoRowDeleting(Me, New FormasDePagoRowChangeEvent(CType(e.Row,FormasDePagoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFormasDePagoRow(ByVal row As FormasDePagoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsParametrosTpv = New DsParametrosTpv()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FormasDePagoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ParametrosDelTerminalDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametrosDelTerminalRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnImpresora_Comprobante_Tic_Aparc As Global.System.Data.DataColumn
        
        Private columnDiseno_Comprobante_Tic_Aparc As Global.System.Data.DataColumn
        
        Private columnImpresora_Cajon As Global.System.Data.DataColumn
        
        Private columnImpresora_Informes As Global.System.Data.DataColumn
        
        Private columnImpresora_Display As Global.System.Data.DataColumn
        
        Private columnForma_Pago1 As Global.System.Data.DataColumn
        
        Private columnForma_Pago2 As Global.System.Data.DataColumn
        
        Private columnForma_Pago3 As Global.System.Data.DataColumn
        
        Private columnForma_Pago4 As Global.System.Data.DataColumn
        
        Private columnForma_Pago5 As Global.System.Data.DataColumn
        
        Private columnForma_Pago6 As Global.System.Data.DataColumn
        
        Private columnForma_Pago7 As Global.System.Data.DataColumn
        
        Private columnForma_Pago8 As Global.System.Data.DataColumn
        
        Private columnForma_Pago9 As Global.System.Data.DataColumn
        
        Private columnForma_Pago10 As Global.System.Data.DataColumn
        
        Private columnPerfil_Plus As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Personal As Global.System.Data.DataColumn
        
        Private columnCamarero_Defecto As Global.System.Data.DataColumn
        
        Private columnSalon_Defecto As Global.System.Data.DataColumn
        
        Private columnMaxiPantalla_Defecto As Global.System.Data.DataColumn
        
        Private columnDesactivar_Combinado_Auto As Global.System.Data.DataColumn
        
        Private columnNoDesactivar_Combinado_AL_Cerrar_Ticket As Global.System.Data.DataColumn
        
        Private columnVisualizar_Camarero_Comanda As Global.System.Data.DataColumn
        
        Private columnVisualizar_Nivel_Comandas As Global.System.Data.DataColumn
        
        Private columnCamarerosTerminal_CamarerosGeneral As Global.System.Data.DataColumn
        
        Private columnSistema_Accesos As Global.System.Data.DataColumn
        
        Private columnPago_Directo As Global.System.Data.DataColumn
        
        Private columnForma_Pago_Directo_Tarjeta As Global.System.Data.DataColumn
        
        Private columnCerrar_Sin_Imprimir As Global.System.Data.DataColumn
        
        Private columnEmpleado_Grafico As Global.System.Data.DataColumn
        
        Private columnImp_Aviso_Caja1 As Global.System.Data.DataColumn
        
        Private columnImp_Aviso_Caja2 As Global.System.Data.DataColumn
        
        Private columnImp_Aviso_Caja3 As Global.System.Data.DataColumn
        
        Private columnMejor_Precio_Cliente As Global.System.Data.DataColumn
        
        Private columnPedir_Comensales As Global.System.Data.DataColumn
        
        Private columnCantidad_Sola As Global.System.Data.DataColumn
        
        Private columnAparca_Tic_Empleado As Global.System.Data.DataColumn
        
        Private columnComent_Tic_Aparcados As Global.System.Data.DataColumn
        
        Private columnImprimir_Comprobante_Aparcar As Global.System.Data.DataColumn
        
        Private columnActivar_Menus_Auto As Global.System.Data.DataColumn
        
        Private columnActivar_FastFood_Auto As Global.System.Data.DataColumn
        
        Private columnComentario_Repeticiones_TicFac As Global.System.Data.DataColumn
        
        Private columnNumero_Max_Repeticiones_TicFac As Global.System.Data.DataColumn
        
        Private columnTexto_Emision_Comprobante As Global.System.Data.DataColumn
        
        Private columnTexto_Display_Linea_Inicial1 As Global.System.Data.DataColumn
        
        Private columnTexto_Display_Linea_Inicial2 As Global.System.Data.DataColumn
        
        Private columnTexto_Display_Cortesia_Linea1 As Global.System.Data.DataColumn
        
        Private columnTexto_Display_Cortesia_Linea2 As Global.System.Data.DataColumn
        
        Private columnTexto_Display_Linea_Final1 As Global.System.Data.DataColumn
        
        Private columnTexto_Display_Linea_Final2 As Global.System.Data.DataColumn
        
        Private columnTiempo_Display_Mensaje_Cortesia As Global.System.Data.DataColumn
        
        Private columnActivar_Fondo_Espera As Global.System.Data.DataColumn
        
        Private columnFondo_Espera_Salon_Imagen As Global.System.Data.DataColumn
        
        Private columnFondo_Espera_Tiempo_Activacion As Global.System.Data.DataColumn
        
        Private columnFondo_Espera_Ruta_Imagen As Global.System.Data.DataColumn
        
        Private columnTiempo_Bloqueo_Automatico As Global.System.Data.DataColumn
        
        Private columnPassword_Bloqueo As Global.System.Data.DataColumn
        
        Private columnImprimir_Ticket As Global.System.Data.DataColumn
        
        Private columnImpresora_Auxiliar As Global.System.Data.DataColumn
        
        Private columnImpresion_Cocina_En_Todas_Las_Impresoras As Global.System.Data.DataColumn
        
        Private columnDestacar_Articulos_En_Cocina As Global.System.Data.DataColumn
        
        Private columnRecuperar_Empleado_Ultima_Linea As Global.System.Data.DataColumn
        
        Private columnNo_Permitir_Cambio_Empleado_Por_Operacion As Global.System.Data.DataColumn
        
        Private columnControl_Empleados As Global.System.Data.DataColumn
        
        Private columnEmpleados_Solo_Con_Dispositivo As Global.System.Data.DataColumn
        
        Private columnActivar_HoraFeliz As Global.System.Data.DataColumn
        
        Private columnOmitirPrecio_ActivarDosxUno As Global.System.Data.DataColumn
        
        Private columnActivar_Diseno_Barra As Global.System.Data.DataColumn
        
        Private columnDiseno_Barra As Global.System.Data.DataColumn
        
        Private columnUtilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy As Global.System.Data.DataColumn
        
        Private columnUtilizar_Conf_ImpAux_DeSalones_Para_Handys As Global.System.Data.DataColumn
        
        Private columnAlRecuperar_TicAparcado As Global.System.Data.DataColumn
        
        Private columnReferencia_TicAparcado As Global.System.Data.DataColumn
        
        Private columnCon_Suplementos As Global.System.Data.DataColumn
        
        Private columnCon_Dto_Linea As Global.System.Data.DataColumn
        
        Private columnPeticion_Cambio As Global.System.Data.DataColumn
        
        Private columnPeticion_Cambio_Mesas As Global.System.Data.DataColumn
        
        Private columnTipo_Agrupacion As Global.System.Data.DataColumn
        
        Private columnAlmacen_Salida As Global.System.Data.DataColumn
        
        Private columnNumero_Identificacion_Local As Global.System.Data.DataColumn
        
        Private columnDepar_Defecto_Suplementos As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Regalo As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_SDO As Global.System.Data.DataColumn
        
        Private columnPedir_Motivo_Abonos As Global.System.Data.DataColumn
        
        Private columnPedir_Motivo_Anulaciones As Global.System.Data.DataColumn
        
        Private columnDiseno_Vales As Global.System.Data.DataColumn
        
        Private columnTicket_Regalo_Tda As Global.System.Data.DataColumn
        
        Private columnDiseno_Ticket_Regalo_Tda As Global.System.Data.DataColumn
        
        Private columnNombre_Precio1 As Global.System.Data.DataColumn
        
        Private columnNombre_Precio2 As Global.System.Data.DataColumn
        
        Private columnNombre_Precio3 As Global.System.Data.DataColumn
        
        Private columnNombre_Precio4 As Global.System.Data.DataColumn
        
        Private columnNombre_Precio5 As Global.System.Data.DataColumn
        
        Private columnMotivo_Regularizacion As Global.System.Data.DataColumn
        
        Private columnVisualizacionDisplayPeso As Global.System.Data.DataColumn
        
        Private columnModo_Balanza As Global.System.Data.DataColumn
        
        Private columnInformes_Nombre_Empresa As Global.System.Data.DataColumn
        
        Private columnInformes_Direccion As Global.System.Data.DataColumn
        
        Private columnInformes_Poblacion As Global.System.Data.DataColumn
        
        Private columnInformes_Nif As Global.System.Data.DataColumn
        
        Private columnMantener_PrecioManual_Barra As Global.System.Data.DataColumn
        
        Private columnMantener_PrecioManual_Salon As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Entradas As Global.System.Data.DataColumn
        
        Private columnActivar_Control_Consumiciones As Global.System.Data.DataColumn
        
        Private columnDiseno_Entradas As Global.System.Data.DataColumn
        
        Private columnDiseno_Consumiciones As Global.System.Data.DataColumn
        
        Private columnLunes_HoraIni_NoMenores As Global.System.Data.DataColumn
        
        Private columnLunes_HoraFin_NoMenores As Global.System.Data.DataColumn
        
        Private columnMartes_HoraIni_NoMenores As Global.System.Data.DataColumn
        
        Private columnMartes_HoraFin_NoMenores As Global.System.Data.DataColumn
        
        Private columnMiercoles_HoraIni_NoMenores As Global.System.Data.DataColumn
        
        Private columnMiercoles_HoraFin_NoMenores As Global.System.Data.DataColumn
        
        Private columnJueves_HoraIni_NoMenores As Global.System.Data.DataColumn
        
        Private columnJueves_HoraFin_NoMenores As Global.System.Data.DataColumn
        
        Private columnViernes_HoraIni_NoMenores As Global.System.Data.DataColumn
        
        Private columnViernes_HoraFin_NoMenores As Global.System.Data.DataColumn
        
        Private columnSabado_HoraIni_NoMenores As Global.System.Data.DataColumn
        
        Private columnSabado_HoraFin_NoMenores As Global.System.Data.DataColumn
        
        Private columnDomingo_HoraIni_NoMenores As Global.System.Data.DataColumn
        
        Private columnDomingo_HoraFin_NoMenores As Global.System.Data.DataColumn
        
        Private columnSerie_Albaranes As Global.System.Data.DataColumn
        
        Private columnIva_Incluido_Albaranes_Gestion As Global.System.Data.DataColumn
        
        Private columnIvaArticulo_IvaCliente_Albaranes_Gestion As Global.System.Data.DataColumn
        
        Private columnNum_Copias_Facturas_Gestion As Global.System.Data.DataColumn
        
        Private columnDiseno_Albaranes_Gestion As Global.System.Data.DataColumn
        
        Private columnDiseno_Albaranes_NoValorados_Gestion As Global.System.Data.DataColumn
        
        Private columnDiseno_Facturas_Gestion As Global.System.Data.DataColumn
        
        Private columnDiseno_Guardarropa As Global.System.Data.DataColumn
        
        Private columnDiseno_Bonos As Global.System.Data.DataColumn
        
        Private columnRepartidor_PorDefecto As Global.System.Data.DataColumn
        
        Private columnDiseno_ChequeRegalo As Global.System.Data.DataColumn
        
        Private columnDevoluIVA As Global.System.Data.DataColumn
        
        Private columnImpresora_Pedidos_Almacen As Global.System.Data.DataColumn
        
        Private columnImp_Aux_AgruparPLUS As Global.System.Data.DataColumn
        
        Private columnCodigo_Plantilla_Com As Global.System.Data.DataColumn
        
        Private columnTipo_Iva_Albaranes_Gestion As Global.System.Data.DataColumn
        
        Private columnImpresora_DocumentosGestion As Global.System.Data.DataColumn
        
        Private columnAvisarSiClienteConTicketsPendientes As Global.System.Data.DataColumn
        
        Private columnBorrarDisplayDespuesDeTicket As Global.System.Data.DataColumn
        
        Private columnImp_Aux_GenerarCambioAlModificarUnidades As Global.System.Data.DataColumn
        
        Private columnPedir_Motivo_Invitaciones As Global.System.Data.DataColumn
        
        Private columnPerfil_SuTurno As Global.System.Data.DataColumn
        
        Private columnDiseno_Encargos As Global.System.Data.DataColumn
        
        Private columnEsperar_Avisos_Jalsavelnda As Global.System.Data.DataColumn
        
        Private columnCodigo_Local As Global.System.Data.DataColumn
        
        Private columnDiseno_Avisos_Cocina As Global.System.Data.DataColumn
        
        Private columnSalon_Utilizable1 As Global.System.Data.DataColumn
        
        Private columnSalon_Utilizable2 As Global.System.Data.DataColumn
        
        Private columnSalon_Utilizable3 As Global.System.Data.DataColumn
        
        Private columnSalon_Utilizable4 As Global.System.Data.DataColumn
        
        Private columnSalon_Utilizable5 As Global.System.Data.DataColumn
        
        Private columnTrabajar_ConTodosLosSalones As Global.System.Data.DataColumn
        
        Private columnMultiseleccion_Lineas As Global.System.Data.DataColumn
        
        Private columnImpAux_Imprimir_Aviso_Traspaso As Global.System.Data.DataColumn
        
        Private columnImpAux_Diseno_Aviso_Traspaso As Global.System.Data.DataColumn
        
        Private columnPerfil_ColoresTPV As Global.System.Data.DataColumn
        
        Private columnCodigo_Config_Email As Global.System.Data.DataColumn
        
        Private columnObligatorio_EntrarComensales As Global.System.Data.DataColumn
        
        Private columnVisualizarOpcion_EnviosEmail As Global.System.Data.DataColumn
        
        Private columnTipoOrdenacion_Empleados As Global.System.Data.DataColumn
        
        Private columnPedir_Motivo_AnulacionesComprobante As Global.System.Data.DataColumn
        
        Private columnPedir_Motivo_AnulacionesCocina As Global.System.Data.DataColumn
        
        Private columnImpAux_Imprimir_BaseFF As Global.System.Data.DataColumn
        
        Private columnTipoOrdenacion_ImpAux As Global.System.Data.DataColumn
        
        Private columnAlmacen_Salida_Comandas_Externas As Global.System.Data.DataColumn
        
        Private columnPedir_Cod_Informativo As Global.System.Data.DataColumn
        
        Private columnAsignar_CPCli_A_CodInformativo As Global.System.Data.DataColumn
        
        Private columnConCliente_FS As Global.System.Data.DataColumn
        
        Private columnConCliente_AL As Global.System.Data.DataColumn
        
        Private columnConCliente_FA As Global.System.Data.DataColumn
        
        Private columnNombre_Almacen_Salida As Global.System.Data.DataColumn
        
        Private columnNombre_Almacen_Salida_Externas As Global.System.Data.DataColumn
        
        Private columnImpAux_TipoRecepcionAvisosMonitor As Global.System.Data.DataColumn
        
        Private columnMonitorDeEntrega_Activo As Global.System.Data.DataColumn
        
        Private columnDireccion_MonitorDeEntrega As Global.System.Data.DataColumn
        
        Private columnAvisoBarra_MonitorDeEntrega As Global.System.Data.DataColumn
        
        Private columnAvisoMesas_MonitorDeEntrega As Global.System.Data.DataColumn
        
        Private columnFormaPago_ParaErrores As Global.System.Data.DataColumn
        
        Private columnOpcionParaCerrarAlCobrar As Global.System.Data.DataColumn
        
        Private columnAbrirCajonDespuesDeCerrar As Global.System.Data.DataColumn
        
        Private columnDesactivarPagoDirectoConsumoPersonal As Global.System.Data.DataColumn
        
        Private columnVisualizarEtiquetaComprobanteEnTpv As Global.System.Data.DataColumn
        
        Private columnImpAux_PresupuestosTpv As Global.System.Data.DataColumn
        
        Private columnDiseno_PresupuestosTpv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ParametrosDelTerminal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Impresora_Comprobante_Tic_AparcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Comprobante_Tic_Aparc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Diseno_Comprobante_Tic_AparcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Comprobante_Tic_Aparc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Impresora_CajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Cajon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Impresora_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Informes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Impresora_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Display
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ParametrosDelTerminalRowChanging As ParametrosDelTerminalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ParametrosDelTerminalRowChanged As ParametrosDelTerminalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ParametrosDelTerminalRowDeleting As ParametrosDelTerminalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ParametrosDelTerminalRowDeleted As ParametrosDelTerminalRowChangeEventHandler
        
    End Class
    
End Class
