Option Strict Off
Option Explicit On

Partial Public Class DsPedidos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Pedidos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Pedidos_CabeceraRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie_Pedido = MyBase.Columns("Serie_Pedido")
            Me.columnCod_Pedido = MyBase.Columns("Cod_Pedido")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnFecha_Pedido = MyBase.Columns("Fecha_Pedido")
            Me.columnFecha_Entrega = MyBase.Columns("Fecha_Entrega")
            Me.columnCod_Pedido_Proveedor = MyBase.Columns("Cod_Pedido_Proveedor")
            Me.columnServido = MyBase.Columns("Servido")
            Me.columnPlazo_Entrega = MyBase.Columns("Plazo_Entrega")
            Me.columnLugar_Entrega = MyBase.Columns("Lugar_Entrega")
            Me.columnSolicitado_Por = MyBase.Columns("Solicitado_Por")
            Me.columnA_la_atencion_de = MyBase.Columns("A_la_atencion_de")
            Me.columnCod_IVA_1 = MyBase.Columns("Cod_IVA_1")
            Me.columnPor_IVA_1 = MyBase.Columns("Por_IVA_1")
            Me.columnPor_RE_1 = MyBase.Columns("Por_RE_1")
            Me.columnTotal_Base_1 = MyBase.Columns("Total_Base_1")
            Me.columnTotal_IVA_1 = MyBase.Columns("Total_IVA_1")
            Me.columnTotal_RE_1 = MyBase.Columns("Total_RE_1")
            Me.columnCod_IVA_2 = MyBase.Columns("Cod_IVA_2")
            Me.columnPor_IVA_2 = MyBase.Columns("Por_IVA_2")
            Me.columnPor_RE_2 = MyBase.Columns("Por_RE_2")
            Me.columnTotal_Base_2 = MyBase.Columns("Total_Base_2")
            Me.columnTotal_IVA_2 = MyBase.Columns("Total_IVA_2")
            Me.columnTotal_RE_2 = MyBase.Columns("Total_RE_2")
            Me.columnCod_IVA_3 = MyBase.Columns("Cod_IVA_3")
            Me.columnPor_IVA_3 = MyBase.Columns("Por_IVA_3")
            Me.columnPor_RE_3 = MyBase.Columns("Por_RE_3")
            Me.columnTotal_Base_3 = MyBase.Columns("Total_Base_3")
            Me.columnTotal_IVA_3 = MyBase.Columns("Total_IVA_3")
            Me.columnTotal_RE_3 = MyBase.Columns("Total_RE_3")
            Me.columnCod_IVA_4 = MyBase.Columns("Cod_IVA_4")
            Me.columnPor_IVA_4 = MyBase.Columns("Por_IVA_4")
            Me.columnPor_RE_4 = MyBase.Columns("Por_RE_4")
            Me.columnTotal_Base_4 = MyBase.Columns("Total_Base_4")
            Me.columnTotal_IVA_4 = MyBase.Columns("Total_IVA_4")
            Me.columnTotal_RE_4 = MyBase.Columns("Total_RE_4")
            Me.columnCod_IVA_5 = MyBase.Columns("Cod_IVA_5")
            Me.columnPor_IVA_5 = MyBase.Columns("Por_IVA_5")
            Me.columnPor_RE_5 = MyBase.Columns("Por_RE_5")
            Me.columnTotal_Base_5 = MyBase.Columns("Total_Base_5")
            Me.columnTotal_IVA_5 = MyBase.Columns("Total_IVA_5")
            Me.columnTotal_RE_5 = MyBase.Columns("Total_RE_5")
            Me.columnTotal_Base = MyBase.Columns("Total_Base")
            Me.columnTotal_IVA = MyBase.Columns("Total_IVA")
            Me.columnTotal_RE = MyBase.Columns("Total_RE")
            Me.columnTotal_Pedido = MyBase.Columns("Total_Pedido")
            Me.columnTotal_Servido = MyBase.Columns("Total_Servido")
            Me.columnTotal_Pendiente = MyBase.Columns("Total_Pendiente")
            Me.columnTrasp_Comunicaciones = MyBase.Columns("Trasp_Comunicaciones")
            Me.columnFecha_Trasp_Comunic = MyBase.Columns("Fecha_Trasp_Comunic")
            Me.columnTiene_RE = MyBase.Columns("Tiene_RE")
            Me.columnPedido_Validado = MyBase.Columns("Pedido_Validado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie_Pedido = New Global.System.Data.DataColumn("Serie_Pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Pedido)
            Me.columnCod_Pedido = New Global.System.Data.DataColumn("Cod_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            Me.columnFecha_Pedido = New Global.System.Data.DataColumn("Fecha_Pedido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Pedido)
            Me.columnFecha_Entrega = New Global.System.Data.DataColumn("Fecha_Entrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Entrega)
            Me.columnCod_Pedido_Proveedor = New Global.System.Data.DataColumn("Cod_Pedido_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido_Proveedor)
            Me.columnServido = New Global.System.Data.DataColumn("Servido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServido)
            Me.columnPlazo_Entrega = New Global.System.Data.DataColumn("Plazo_Entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlazo_Entrega)
            Me.columnLugar_Entrega = New Global.System.Data.DataColumn("Lugar_Entrega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugar_Entrega)
            Me.columnSolicitado_Por = New Global.System.Data.DataColumn("Solicitado_Por", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolicitado_Por)
            Me.columnA_la_atencion_de = New Global.System.Data.DataColumn("A_la_atencion_de", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_la_atencion_de)
            Me.columnCod_IVA_1 = New Global.System.Data.DataColumn("Cod_IVA_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_1)
            Me.columnPor_IVA_1 = New Global.System.Data.DataColumn("Por_IVA_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_1)
            Me.columnPor_RE_1 = New Global.System.Data.DataColumn("Por_RE_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_1)
            Me.columnTotal_Base_1 = New Global.System.Data.DataColumn("Total_Base_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_1)
            Me.columnTotal_IVA_1 = New Global.System.Data.DataColumn("Total_IVA_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_1)
            Me.columnTotal_RE_1 = New Global.System.Data.DataColumn("Total_RE_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_1)
            Me.columnCod_IVA_2 = New Global.System.Data.DataColumn("Cod_IVA_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_2)
            Me.columnPor_IVA_2 = New Global.System.Data.DataColumn("Por_IVA_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_2)
            Me.columnPor_RE_2 = New Global.System.Data.DataColumn("Por_RE_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_2)
            Me.columnTotal_Base_2 = New Global.System.Data.DataColumn("Total_Base_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_2)
            Me.columnTotal_IVA_2 = New Global.System.Data.DataColumn("Total_IVA_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_2)
            Me.columnTotal_RE_2 = New Global.System.Data.DataColumn("Total_RE_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_2)
            Me.columnCod_IVA_3 = New Global.System.Data.DataColumn("Cod_IVA_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_3)
            Me.columnPor_IVA_3 = New Global.System.Data.DataColumn("Por_IVA_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_3)
            Me.columnPor_RE_3 = New Global.System.Data.DataColumn("Por_RE_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_3)
            Me.columnTotal_Base_3 = New Global.System.Data.DataColumn("Total_Base_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_3)
            Me.columnTotal_IVA_3 = New Global.System.Data.DataColumn("Total_IVA_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_3)
            Me.columnTotal_RE_3 = New Global.System.Data.DataColumn("Total_RE_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_3)
            Me.columnCod_IVA_4 = New Global.System.Data.DataColumn("Cod_IVA_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_4)
            Me.columnPor_IVA_4 = New Global.System.Data.DataColumn("Por_IVA_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_4)
            Me.columnPor_RE_4 = New Global.System.Data.DataColumn("Por_RE_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_4)
            Me.columnTotal_Base_4 = New Global.System.Data.DataColumn("Total_Base_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_4)
            Me.columnTotal_IVA_4 = New Global.System.Data.DataColumn("Total_IVA_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_4)
            Me.columnTotal_RE_4 = New Global.System.Data.DataColumn("Total_RE_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_4)
            Me.columnCod_IVA_5 = New Global.System.Data.DataColumn("Cod_IVA_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA_5)
            Me.columnPor_IVA_5 = New Global.System.Data.DataColumn("Por_IVA_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA_5)
            Me.columnPor_RE_5 = New Global.System.Data.DataColumn("Por_RE_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE_5)
            Me.columnTotal_Base_5 = New Global.System.Data.DataColumn("Total_Base_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_5)
            Me.columnTotal_IVA_5 = New Global.System.Data.DataColumn("Total_IVA_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA_5)
            Me.columnTotal_RE_5 = New Global.System.Data.DataColumn("Total_RE_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE_5)
            Me.columnTotal_Base = New Global.System.Data.DataColumn("Total_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base)
            Me.columnTotal_IVA = New Global.System.Data.DataColumn("Total_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_IVA)
            Me.columnTotal_RE = New Global.System.Data.DataColumn("Total_RE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_RE)
            Me.columnTotal_Pedido = New Global.System.Data.DataColumn("Total_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Pedido)
            Me.columnTotal_Servido = New Global.System.Data.DataColumn("Total_Servido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Servido)
            Me.columnTotal_Pendiente = New Global.System.Data.DataColumn("Total_Pendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Pendiente)
            Me.columnTrasp_Comunicaciones = New Global.System.Data.DataColumn("Trasp_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Comunicaciones)
            Me.columnFecha_Trasp_Comunic = New Global.System.Data.DataColumn("Fecha_Trasp_Comunic", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Comunic)
            Me.columnTiene_RE = New Global.System.Data.DataColumn("Tiene_RE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiene_RE)
            Me.columnPedido_Validado = New Global.System.Data.DataColumn("Pedido_Validado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedido_Validado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie_Pedido, Me.columnCod_Pedido}, true))
            Me.columnSerie_Pedido.AllowDBNull = false
            Me.columnSerie_Pedido.MaxLength = 6
            Me.columnCod_Pedido.AllowDBNull = false
            Me.columnCod_Proveedor.AllowDBNull = false
            Me.columnFecha_Pedido.AllowDBNull = false
            Me.columnFecha_Entrega.AllowDBNull = false
            Me.columnCod_Pedido_Proveedor.AllowDBNull = false
            Me.columnCod_Pedido_Proveedor.MaxLength = 15
            Me.columnServido.AllowDBNull = false
            Me.columnPlazo_Entrega.AllowDBNull = false
            Me.columnPlazo_Entrega.MaxLength = 15
            Me.columnLugar_Entrega.AllowDBNull = false
            Me.columnLugar_Entrega.MaxLength = 30
            Me.columnSolicitado_Por.AllowDBNull = false
            Me.columnSolicitado_Por.MaxLength = 30
            Me.columnA_la_atencion_de.AllowDBNull = false
            Me.columnA_la_atencion_de.MaxLength = 30
            Me.columnCod_IVA_1.AllowDBNull = false
            Me.columnPor_IVA_1.AllowDBNull = false
            Me.columnPor_RE_1.AllowDBNull = false
            Me.columnTotal_Base_1.AllowDBNull = false
            Me.columnTotal_IVA_1.AllowDBNull = false
            Me.columnTotal_RE_1.AllowDBNull = false
            Me.columnCod_IVA_2.AllowDBNull = false
            Me.columnPor_IVA_2.AllowDBNull = false
            Me.columnPor_RE_2.AllowDBNull = false
            Me.columnTotal_Base_2.AllowDBNull = false
            Me.columnTotal_IVA_2.AllowDBNull = false
            Me.columnTotal_RE_2.AllowDBNull = false
            Me.columnCod_IVA_3.AllowDBNull = false
            Me.columnPor_IVA_3.AllowDBNull = false
            Me.columnPor_RE_3.AllowDBNull = false
            Me.columnTotal_Base_3.AllowDBNull = false
            Me.columnTotal_IVA_3.AllowDBNull = false
            Me.columnTotal_RE_3.AllowDBNull = false
            Me.columnCod_IVA_4.AllowDBNull = false
            Me.columnPor_IVA_4.AllowDBNull = false
            Me.columnPor_RE_4.AllowDBNull = false
            Me.columnTotal_Base_4.AllowDBNull = false
            Me.columnTotal_IVA_4.AllowDBNull = false
            Me.columnTotal_RE_4.AllowDBNull = false
            Me.columnCod_IVA_5.AllowDBNull = false
            Me.columnPor_IVA_5.AllowDBNull = false
            Me.columnPor_RE_5.AllowDBNull = false
            Me.columnTotal_Base_5.AllowDBNull = false
            Me.columnTotal_IVA_5.AllowDBNull = false
            Me.columnTotal_RE_5.AllowDBNull = false
            Me.columnTotal_Base.AllowDBNull = false
            Me.columnTotal_IVA.AllowDBNull = false
            Me.columnTotal_RE.AllowDBNull = false
            Me.columnTotal_Pedido.AllowDBNull = false
            Me.columnTotal_Servido.AllowDBNull = false
            Me.columnTotal_Pendiente.AllowDBNull = false
            Me.columnTrasp_Comunicaciones.AllowDBNull = false
            Me.columnFecha_Trasp_Comunic.AllowDBNull = false
            Me.columnTiene_RE.AllowDBNull = false
            Me.columnPedido_Validado.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPedidos_CabeceraRow() As Pedidos_CabeceraRow
            Return CType(Me.NewRow,Pedidos_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Pedidos_CabeceraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Pedidos_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Pedidos_CabeceraRowChangedEvent) Is Nothing) Then
                RaiseEvent Pedidos_CabeceraRowChanged(Me, New Pedidos_CabeceraRowChangeEvent(CType(e.Row,Pedidos_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Pedidos_CabeceraRowChangingEvent) Is Nothing) Then
                RaiseEvent Pedidos_CabeceraRowChanging(Me, New Pedidos_CabeceraRowChangeEvent(CType(e.Row,Pedidos_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Pedidos_CabeceraRowDeletedEvent) Is Nothing) Then
                RaiseEvent Pedidos_CabeceraRowDeleted(Me, New Pedidos_CabeceraRowChangeEvent(CType(e.Row,Pedidos_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Pedidos_CabeceraRowDeletingEvent) Is Nothing) Then
                RaiseEvent Pedidos_CabeceraRowDeleting(Me, New Pedidos_CabeceraRowChangeEvent(CType(e.Row,Pedidos_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePedidos_CabeceraRow(ByVal row As Pedidos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPedidos = New DsPedidos()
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
            attribute2.FixedValue = "Pedidos_CabeceraDataTable"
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
    Partial Public Class PedidoCompraImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of PedidoCompraImpresionAuxRow)
        
        Private columnSerie_Pedido As Global.System.Data.DataColumn
        
        Private columnCod_Pedido As Global.System.Data.DataColumn
        
        Private columnProveedor_Nombre As Global.System.Data.DataColumn
        
        Private columnProveedor_Direccion As Global.System.Data.DataColumn
        
        Private columnProveedor_Poblacion As Global.System.Data.DataColumn
        
        Private columnProveedor_Codigo_Postal As Global.System.Data.DataColumn
        
        Private columnProveedor_Provincia As Global.System.Data.DataColumn
        
        Private columnProveedor_Nif As Global.System.Data.DataColumn
        
        Private columnProveedor_Telefono As Global.System.Data.DataColumn
        
        Private columnEmpresa_Nombre_Fiscal As Global.System.Data.DataColumn
        
        Private columnEmpresa_Nombre_Comercial As Global.System.Data.DataColumn
        
        Private columnEmpresa_Direccion As Global.System.Data.DataColumn
        
        Private columnEmpresa_Poblacion As Global.System.Data.DataColumn
        
        Private columnEmpresa_NIF As Global.System.Data.DataColumn
        
        Private columnEmpresa_Telefonos As Global.System.Data.DataColumn
        
        Private columnProveedor_Fax As Global.System.Data.DataColumn
        
        Private columnProveedor_E_Mail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PedidoCompraImpresionAux"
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
        Public ReadOnly Property Serie_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_PedidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Pedido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Proveedor_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Nombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Proveedor_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Direccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Proveedor_PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Poblacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Proveedor_Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Codigo_Postal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Proveedor_ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Provincia
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PedidoCompraImpresionAuxRowChanging As PedidoCompraImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PedidoCompraImpresionAuxRowChanged As PedidoCompraImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PedidoCompraImpresionAuxRowDeleting As PedidoCompraImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PedidoCompraImpresionAuxRowDeleted As PedidoCompraImpresionAuxRowChangeEventHandler
        
    End Class
    
End Class
