Option Strict Off
Option Explicit On

Partial Public Class DsPresupuestosGestion
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PresupuestosVenta_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresupuestosVenta_LineasRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNum_Presupuesto As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnArticulo As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnDto1 As Global.System.Data.DataColumn
        
        Private columnDto2 As Global.System.Data.DataColumn
        
        Private columnPunto_Verde As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnPorcen_Iva As Global.System.Data.DataColumn
        
        Private columnRepresentante As Global.System.Data.DataColumn
        
        Private columnNombre_Representante As Global.System.Data.DataColumn
        
        Private columnIva As Global.System.Data.DataColumn
        
        Private columnPorcen_Recargo As Global.System.Data.DataColumn
        
        Private columnImporte_Punto_Verde As Global.System.Data.DataColumn
        
        Private columnPorcen_Punto_Verde As Global.System.Data.DataColumn
        
        Private columnPunto_Verde_IncluidoEnPrecio As Global.System.Data.DataColumn
        
        Private columnPosicionVisual As Global.System.Data.DataColumn
        
        Private columnPrecio_Coste_UPC As Global.System.Data.DataColumn
        
        Private columnPrecio_Coste_PMC As Global.System.Data.DataColumn
        
        Private columnBeneficio_PMC As Global.System.Data.DataColumn
        
        Private columnBeneficio_UPC As Global.System.Data.DataColumn
        
        Private columnCoste_PMC_Unitario As Global.System.Data.DataColumn
        
        Private columnCoste_UPC_Unitario As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As PresupuestosVenta_LineasRow
            Get
                Return CType(Me.Rows(index),PresupuestosVenta_LineasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosVenta_LineasRowChanging As PresupuestosVenta_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosVenta_LineasRowChanged As PresupuestosVenta_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosVenta_LineasRowDeleting As PresupuestosVenta_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosVenta_LineasRowDeleted As PresupuestosVenta_LineasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPresupuestosVenta_LineasRow(ByVal row As PresupuestosVenta_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPresupuestosVenta_LineasRow(ByVal Serie As String, ByVal Num_Presupuesto As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Punto_Verde As Decimal, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal Importe_Punto_Verde As Decimal, ByVal Porcen_Punto_Verde As Decimal, ByVal Punto_Verde_IncluidoEnPrecio As Boolean, ByVal PosicionVisual As Decimal, ByVal Precio_Coste_UPC As Decimal, ByVal Precio_Coste_PMC As Decimal, ByVal Beneficio_PMC As Decimal, ByVal Beneficio_UPC As Decimal, ByVal Coste_PMC_Unitario As Decimal, ByVal Coste_UPC_Unitario As Decimal, ByVal Descripcion As String) As PresupuestosVenta_LineasRow
            Dim rowPresupuestosVenta_LineasRow As PresupuestosVenta_LineasRow = CType(Me.NewRow,PresupuestosVenta_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Num_Presupuesto, Linea, Articulo, Unidades, Precio, Dto1, Dto2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Representante, Iva, Porcen_Recargo, Importe_Punto_Verde, Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, PosicionVisual, Precio_Coste_UPC, Precio_Coste_PMC, Beneficio_PMC, Beneficio_UPC, Coste_PMC_Unitario, Coste_UPC_Unitario, Descripcion}
            rowPresupuestosVenta_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPresupuestosVenta_LineasRow)
            Return rowPresupuestosVenta_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNum_PresupuestoLinea(ByVal Serie As String, ByVal Num_Presupuesto As Decimal, ByVal Linea As Decimal) As PresupuestosVenta_LineasRow
            Return CType(Me.Rows.Find(New Object() {Serie, Num_Presupuesto, Linea}),PresupuestosVenta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PresupuestosVenta_LineasDataTable = CType(MyBase.Clone,PresupuestosVenta_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PresupuestosVenta_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Presupuesto = MyBase.Columns("Num_Presupuesto")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnPunto_Verde = MyBase.Columns("Punto_Verde")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnImporte_Punto_Verde = MyBase.Columns("Importe_Punto_Verde")
            Me.columnPorcen_Punto_Verde = MyBase.Columns("Porcen_Punto_Verde")
            Me.columnPunto_Verde_IncluidoEnPrecio = MyBase.Columns("Punto_Verde_IncluidoEnPrecio")
            Me.columnPosicionVisual = MyBase.Columns("PosicionVisual")
            Me.columnPrecio_Coste_UPC = MyBase.Columns("Precio_Coste_UPC")
            Me.columnPrecio_Coste_PMC = MyBase.Columns("Precio_Coste_PMC")
            Me.columnBeneficio_PMC = MyBase.Columns("Beneficio_PMC")
            Me.columnBeneficio_UPC = MyBase.Columns("Beneficio_UPC")
            Me.columnCoste_PMC_Unitario = MyBase.Columns("Coste_PMC_Unitario")
            Me.columnCoste_UPC_Unitario = MyBase.Columns("Coste_UPC_Unitario")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Presupuesto = New Global.System.Data.DataColumn("Num_Presupuesto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Presupuesto)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnPunto_Verde = New Global.System.Data.DataColumn("Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunto_Verde)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnNombre_Representante = New Global.System.Data.DataColumn("Nombre_Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Representante)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnPorcen_Recargo = New Global.System.Data.DataColumn("Porcen_Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Recargo)
            Me.columnImporte_Punto_Verde = New Global.System.Data.DataColumn("Importe_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Punto_Verde)
            Me.columnPorcen_Punto_Verde = New Global.System.Data.DataColumn("Porcen_Punto_Verde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Punto_Verde)
            Me.columnPunto_Verde_IncluidoEnPrecio = New Global.System.Data.DataColumn("Punto_Verde_IncluidoEnPrecio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunto_Verde_IncluidoEnPrecio)
            Me.columnPosicionVisual = New Global.System.Data.DataColumn("PosicionVisual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicionVisual)
            Me.columnPrecio_Coste_UPC = New Global.System.Data.DataColumn("Precio_Coste_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Coste_UPC)
            Me.columnPrecio_Coste_PMC = New Global.System.Data.DataColumn("Precio_Coste_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Coste_PMC)
            Me.columnBeneficio_PMC = New Global.System.Data.DataColumn("Beneficio_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficio_PMC)
            Me.columnBeneficio_UPC = New Global.System.Data.DataColumn("Beneficio_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficio_UPC)
            Me.columnCoste_PMC_Unitario = New Global.System.Data.DataColumn("Coste_PMC_Unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_PMC_Unitario)
            Me.columnCoste_UPC_Unitario = New Global.System.Data.DataColumn("Coste_UPC_Unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_UPC_Unitario)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNum_Presupuesto, Me.columnLinea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 6
            Me.columnNum_Presupuesto.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnArticulo.AllowDBNull = false
            Me.columnUnidades.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnPunto_Verde.AllowDBNull = false
            Me.columnTotal.AllowDBNull = false
            Me.columnPorcen_Iva.AllowDBNull = false
            Me.columnRepresentante.AllowDBNull = false
            Me.columnNombre_Representante.AllowDBNull = false
            Me.columnNombre_Representante.MaxLength = 40
            Me.columnIva.AllowDBNull = false
            Me.columnPorcen_Recargo.AllowDBNull = false
            Me.columnImporte_Punto_Verde.AllowDBNull = false
            Me.columnPorcen_Punto_Verde.AllowDBNull = false
            Me.columnPunto_Verde_IncluidoEnPrecio.AllowDBNull = false
            Me.columnPosicionVisual.AllowDBNull = false
            Me.columnPrecio_Coste_UPC.AllowDBNull = false
            Me.columnPrecio_Coste_PMC.AllowDBNull = false
            Me.columnBeneficio_PMC.AllowDBNull = false
            Me.columnBeneficio_UPC.AllowDBNull = false
            Me.columnCoste_PMC_Unitario.AllowDBNull = false
            Me.columnCoste_UPC_Unitario.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 55
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPresupuestosVenta_LineasRow() As PresupuestosVenta_LineasRow
            Return CType(Me.NewRow,PresupuestosVenta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PresupuestosVenta_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PresupuestosVenta_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PresupuestosVenta_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent PresupuestosVenta_LineasRowChanged(Me, New PresupuestosVenta_LineasRowChangeEvent(CType(e.Row,PresupuestosVenta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PresupuestosVenta_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent PresupuestosVenta_LineasRowChanging(Me, New PresupuestosVenta_LineasRowChangeEvent(CType(e.Row,PresupuestosVenta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PresupuestosVenta_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent PresupuestosVenta_LineasRowDeleted(Me, New PresupuestosVenta_LineasRowChangeEvent(CType(e.Row,PresupuestosVenta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PresupuestosVenta_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent PresupuestosVenta_LineasRowDeleting(Me, New PresupuestosVenta_LineasRowChangeEvent(CType(e.Row,PresupuestosVenta_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePresupuestosVenta_LineasRow(ByVal row As PresupuestosVenta_LineasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPresupuestosGestion = New DsPresupuestosGestion()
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
            attribute2.FixedValue = "PresupuestosVenta_LineasDataTable"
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
    
End Class
