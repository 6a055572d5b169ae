Option Strict Off
Option Explicit On

Partial Public Class DsArticulos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ModifPrecioUnArticuloDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModifPrecioUnArticuloRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnPVP1_Proporcion_2 = New Global.System.Data.DataColumn("PVP1_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_2)
            Me.columnPVP1_Proporcion_3 = New Global.System.Data.DataColumn("PVP1_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_3)
            Me.columnPVP1_Proporcion_4 = New Global.System.Data.DataColumn("PVP1_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_4)
            Me.columnPVP1_Proporcion_5 = New Global.System.Data.DataColumn("PVP1_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_5)
            Me.columnPVP1_Proporcion_6 = New Global.System.Data.DataColumn("PVP1_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_6)
            Me.columnPVP1_Proporcion_7 = New Global.System.Data.DataColumn("PVP1_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_7)
            Me.columnPVP1_Proporcion_8 = New Global.System.Data.DataColumn("PVP1_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_8)
            Me.columnPVP1_Proporcion_9 = New Global.System.Data.DataColumn("PVP1_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1_Proporcion_9)
            Me.columnPVP2_Proporcion_2 = New Global.System.Data.DataColumn("PVP2_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_2)
            Me.columnPVP2_Proporcion_3 = New Global.System.Data.DataColumn("PVP2_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_3)
            Me.columnPVP2_Proporcion_4 = New Global.System.Data.DataColumn("PVP2_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_4)
            Me.columnPVP2_Proporcion_5 = New Global.System.Data.DataColumn("PVP2_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_5)
            Me.columnPVP2_Proporcion_6 = New Global.System.Data.DataColumn("PVP2_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_6)
            Me.columnPVP2_Proporcion_7 = New Global.System.Data.DataColumn("PVP2_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_7)
            Me.columnPVP2_Proporcion_8 = New Global.System.Data.DataColumn("PVP2_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_8)
            Me.columnPVP2_Proporcion_9 = New Global.System.Data.DataColumn("PVP2_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2_Proporcion_9)
            Me.columnPVP3_Proporcion_2 = New Global.System.Data.DataColumn("PVP3_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_2)
            Me.columnPVP3_Proporcion_3 = New Global.System.Data.DataColumn("PVP3_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_3)
            Me.columnPVP3_Proporcion_4 = New Global.System.Data.DataColumn("PVP3_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_4)
            Me.columnPVP3_Proporcion_5 = New Global.System.Data.DataColumn("PVP3_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_5)
            Me.columnPVP3_Proporcion_6 = New Global.System.Data.DataColumn("PVP3_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_6)
            Me.columnPVP3_Proporcion_7 = New Global.System.Data.DataColumn("PVP3_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_7)
            Me.columnPVP3_Proporcion_8 = New Global.System.Data.DataColumn("PVP3_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_8)
            Me.columnPVP3_Proporcion_9 = New Global.System.Data.DataColumn("PVP3_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3_Proporcion_9)
            Me.columnPVP4_Proporcion_2 = New Global.System.Data.DataColumn("PVP4_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_2)
            Me.columnPVP4_Proporcion_3 = New Global.System.Data.DataColumn("PVP4_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_3)
            Me.columnPVP4_Proporcion_4 = New Global.System.Data.DataColumn("PVP4_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_4)
            Me.columnPVP4_Proporcion_5 = New Global.System.Data.DataColumn("PVP4_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_5)
            Me.columnPVP4_Proporcion_6 = New Global.System.Data.DataColumn("PVP4_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_6)
            Me.columnPVP4_Proporcion_7 = New Global.System.Data.DataColumn("PVP4_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_7)
            Me.columnPVP4_Proporcion_8 = New Global.System.Data.DataColumn("PVP4_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_8)
            Me.columnPVP4_Proporcion_9 = New Global.System.Data.DataColumn("PVP4_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4_Proporcion_9)
            Me.columnPVP5_Proporcion_2 = New Global.System.Data.DataColumn("PVP5_Proporcion_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_2)
            Me.columnPVP5_Proporcion_3 = New Global.System.Data.DataColumn("PVP5_Proporcion_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_3)
            Me.columnPVP5_Proporcion_4 = New Global.System.Data.DataColumn("PVP5_Proporcion_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_4)
            Me.columnPVP5_Proporcion_5 = New Global.System.Data.DataColumn("PVP5_Proporcion_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_5)
            Me.columnPVP5_Proporcion_6 = New Global.System.Data.DataColumn("PVP5_Proporcion_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_6)
            Me.columnPVP5_Proporcion_7 = New Global.System.Data.DataColumn("PVP5_Proporcion_7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_7)
            Me.columnPVP5_Proporcion_8 = New Global.System.Data.DataColumn("PVP5_Proporcion_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_8)
            Me.columnPVP5_Proporcion_9 = New Global.System.Data.DataColumn("PVP5_Proporcion_9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5_Proporcion_9)
            Me.columnPrecio_Base_Combinado_1 = New Global.System.Data.DataColumn("Precio_Base_Combinado_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_1)
            Me.columnPrecio_Base_Combinado_2 = New Global.System.Data.DataColumn("Precio_Base_Combinado_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_2)
            Me.columnPrecio_Base_Combinado_3 = New Global.System.Data.DataColumn("Precio_Base_Combinado_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_3)
            Me.columnPrecio_Base_Combinado_4 = New Global.System.Data.DataColumn("Precio_Base_Combinado_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_4)
            Me.columnPrecio_Base_Combinado_5 = New Global.System.Data.DataColumn("Precio_Base_Combinado_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Base_Combinado_5)
            Me.columnPrecio_Aux_Combinado_1 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_1)
            Me.columnPrecio_Aux_Combinado_2 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_2)
            Me.columnPrecio_Aux_Combinado_3 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_3)
            Me.columnPrecio_Aux_Combinado_4 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_4)
            Me.columnPrecio_Aux_Combinado_5 = New Global.System.Data.DataColumn("Precio_Aux_Combinado_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Aux_Combinado_5)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnDto3 = New Global.System.Data.DataColumn("Dto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto3)
            Me.columnDto4 = New Global.System.Data.DataColumn("Dto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto4)
            Me.columnDto5 = New Global.System.Data.DataColumn("Dto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto5)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnPVP1.AllowDBNull = false
            Me.columnPVP2.AllowDBNull = false
            Me.columnPVP3.AllowDBNull = false
            Me.columnPVP4.AllowDBNull = false
            Me.columnPVP5.AllowDBNull = false
            Me.columnPVP1_Proporcion_2.AllowDBNull = false
            Me.columnPVP1_Proporcion_3.AllowDBNull = false
            Me.columnPVP1_Proporcion_4.AllowDBNull = false
            Me.columnPVP1_Proporcion_5.AllowDBNull = false
            Me.columnPVP1_Proporcion_6.AllowDBNull = false
            Me.columnPVP1_Proporcion_7.AllowDBNull = false
            Me.columnPVP1_Proporcion_8.AllowDBNull = false
            Me.columnPVP1_Proporcion_9.AllowDBNull = false
            Me.columnPVP2_Proporcion_2.AllowDBNull = false
            Me.columnPVP2_Proporcion_3.AllowDBNull = false
            Me.columnPVP2_Proporcion_4.AllowDBNull = false
            Me.columnPVP2_Proporcion_5.AllowDBNull = false
            Me.columnPVP2_Proporcion_6.AllowDBNull = false
            Me.columnPVP2_Proporcion_7.AllowDBNull = false
            Me.columnPVP2_Proporcion_8.AllowDBNull = false
            Me.columnPVP2_Proporcion_9.AllowDBNull = false
            Me.columnPVP3_Proporcion_2.AllowDBNull = false
            Me.columnPVP3_Proporcion_3.AllowDBNull = false
            Me.columnPVP3_Proporcion_4.AllowDBNull = false
            Me.columnPVP3_Proporcion_5.AllowDBNull = false
            Me.columnPVP3_Proporcion_6.AllowDBNull = false
            Me.columnPVP3_Proporcion_7.AllowDBNull = false
            Me.columnPVP3_Proporcion_8.AllowDBNull = false
            Me.columnPVP3_Proporcion_9.AllowDBNull = false
            Me.columnPVP4_Proporcion_2.AllowDBNull = false
            Me.columnPVP4_Proporcion_3.AllowDBNull = false
            Me.columnPVP4_Proporcion_4.AllowDBNull = false
            Me.columnPVP4_Proporcion_5.AllowDBNull = false
            Me.columnPVP4_Proporcion_6.AllowDBNull = false
            Me.columnPVP4_Proporcion_7.AllowDBNull = false
            Me.columnPVP4_Proporcion_8.AllowDBNull = false
            Me.columnPVP4_Proporcion_9.AllowDBNull = false
            Me.columnPVP5_Proporcion_2.AllowDBNull = false
            Me.columnPVP5_Proporcion_3.AllowDBNull = false
            Me.columnPVP5_Proporcion_4.AllowDBNull = false
            Me.columnPVP5_Proporcion_5.AllowDBNull = false
            Me.columnPVP5_Proporcion_6.AllowDBNull = false
            Me.columnPVP5_Proporcion_7.AllowDBNull = false
            Me.columnPVP5_Proporcion_8.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_1.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_2.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_3.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_4.AllowDBNull = false
            Me.columnPrecio_Base_Combinado_5.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_1.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_2.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_3.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_4.AllowDBNull = false
            Me.columnPrecio_Aux_Combinado_5.AllowDBNull = false
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnDto3.AllowDBNull = false
            Me.columnDto4.AllowDBNull = false
            Me.columnDto5.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewModifPrecioUnArticuloRow() As ModifPrecioUnArticuloRow
            Return CType(Me.NewRow,ModifPrecioUnArticuloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ModifPrecioUnArticuloRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ModifPrecioUnArticuloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ModifPrecioUnArticuloRowChangedEvent) Is Nothing) Then
                RaiseEvent ModifPrecioUnArticuloRowChanged(Me, New ModifPrecioUnArticuloRowChangeEvent(CType(e.Row,ModifPrecioUnArticuloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ModifPrecioUnArticuloRowChangingEvent) Is Nothing) Then
                RaiseEvent ModifPrecioUnArticuloRowChanging(Me, New ModifPrecioUnArticuloRowChangeEvent(CType(e.Row,ModifPrecioUnArticuloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ModifPrecioUnArticuloRowDeletedEvent) Is Nothing) Then
                RaiseEvent ModifPrecioUnArticuloRowDeleted(Me, New ModifPrecioUnArticuloRowChangeEvent(CType(e.Row,ModifPrecioUnArticuloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ModifPrecioUnArticuloRowDeletingEvent) Is Nothing) Then
                RaiseEvent ModifPrecioUnArticuloRowDeleting(Me, New ModifPrecioUnArticuloRowChangeEvent(CType(e.Row,ModifPrecioUnArticuloRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveModifPrecioUnArticuloRow(ByVal row As ModifPrecioUnArticuloRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsArticulos = New DsArticulos()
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
            attribute2.FixedValue = "ModifPrecioUnArticuloDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Articulos_EscandallosRow
        Inherits Global.System.Data.DataRow
        
        Private tableArticulos_Escandallos As Articulos_EscandallosDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArticulos_Escandallos = CType(Me.Table,Articulos_EscandallosDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.LineaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.ArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.UnidadesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PMC() As Decimal
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.PMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UPC() As Decimal
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.UPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Total_A_PMC() As Decimal
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.Total_A_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.Total_A_PMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Total_A_UPC() As Decimal
            Get
                Return CType(Me(Me.tableArticulos_Escandallos.Total_A_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableArticulos_Escandallos.Total_A_UPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ArticulosRowByFK_Articulos_Escandallos_Articulos() As ArticulosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Articulos_Escandallos_Articulos")),ArticulosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Articulos_Escandallos_Articulos"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Articulos_StockRow
        Inherits Global.System.Data.DataRow
        
        Private tableArticulos_Stock As Articulos_StockDataTable
        
    End Class
    
End Class
