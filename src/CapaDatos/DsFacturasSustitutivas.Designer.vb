Option Strict Off
Option Explicit On

Partial Public Class DsFacturasSustitutivas
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SustitutivasSublineasImpresionDataTable
        Inherits Global.System.Data.TypedTableBase(Of SustitutivasSublineasImpresionRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnDocSerie As Global.System.Data.DataColumn
        
        Private columnDocNumero As Global.System.Data.DataColumn
        
        Private columnDocLinea As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnSuplemento As Global.System.Data.DataColumn
        
        Private columnTotal_Sin_Dto_Linea As Global.System.Data.DataColumn
        
        Private columnDto1_Pct As Global.System.Data.DataColumn
        
        Private columnDto1_Importe As Global.System.Data.DataColumn
        
        Private columnTotal_Linea As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnHora As Global.System.Data.DataColumn
        
        Private columnInvitacion As Global.System.Data.DataColumn
        
        Private columnRegalo As Global.System.Data.DataColumn
        
        Private columnEntrada As Global.System.Data.DataColumn
        
        Private columnImprimir_Linea As Global.System.Data.DataColumn
        
        Private columnDescrip_Oferta_Tda As Global.System.Data.DataColumn
        
        Private columnTipo_Bono As Global.System.Data.DataColumn
        
        Private columnNumero_Bono As Global.System.Data.DataColumn
        
        Private columnConsumicion As Global.System.Data.DataColumn
        
        Private columnPrecio_Teorico_Venta As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SustitutivasSublineasImpresionRowChanging As SustitutivasSublineasImpresionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SustitutivasSublineasImpresionRowChanged As SustitutivasSublineasImpresionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SustitutivasSublineasImpresionRowDeleting As SustitutivasSublineasImpresionRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SustitutivasSublineasImpresionRowDeleted As SustitutivasSublineasImpresionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSustitutivasSublineasImpresionRow(ByVal row As SustitutivasSublineasImpresionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSustitutivasSublineasImpresionRow( _
                    ByVal Serie As String,  _
                    ByVal Numero As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal DocSerie As String,  _
                    ByVal DocNumero As Decimal,  _
                    ByVal DocLinea As Decimal,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal PLU As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Unidades As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Suplemento As Decimal,  _
                    ByVal Total_Sin_Dto_Linea As Decimal,  _
                    ByVal Dto1_Pct As Decimal,  _
                    ByVal Dto1_Importe As Decimal,  _
                    ByVal Total_Linea As Decimal,  _
                    ByVal IVA As Decimal,  _
                    ByVal Hora As Date,  _
                    ByVal Invitacion As Boolean,  _
                    ByVal Regalo As Boolean,  _
                    ByVal Entrada As Boolean,  _
                    ByVal Imprimir_Linea As Boolean,  _
                    ByVal Descrip_Oferta_Tda As String,  _
                    ByVal Tipo_Bono As Decimal,  _
                    ByVal Numero_Bono As Decimal,  _
                    ByVal Consumicion As Boolean,  _
                    ByVal Precio_Teorico_Venta As Decimal) As SustitutivasSublineasImpresionRow
            Dim rowSustitutivasSublineasImpresionRow As SustitutivasSublineasImpresionRow = CType(Me.NewRow,SustitutivasSublineasImpresionRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Linea, DocSerie, DocNumero, DocLinea, Tipo, Terminal, Fecha, PLU, Descripcion, Unidades, Precio, Suplemento, Total_Sin_Dto_Linea, Dto1_Pct, Dto1_Importe, Total_Linea, IVA, Hora, Invitacion, Regalo, Entrada, Imprimir_Linea, Descrip_Oferta_Tda, Tipo_Bono, Numero_Bono, Consumicion, Precio_Teorico_Venta}
            rowSustitutivasSublineasImpresionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSustitutivasSublineasImpresionRow)
            Return rowSustitutivasSublineasImpresionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNumeroLineaDocSerieDocNumeroDocLinea(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea As Decimal, ByVal DocSerie As String, ByVal DocNumero As Decimal, ByVal DocLinea As Decimal) As SustitutivasSublineasImpresionRow
            Return CType(Me.Rows.Find(New Object() {Serie, Numero, Linea, DocSerie, DocNumero, DocLinea}),SustitutivasSublineasImpresionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SustitutivasSublineasImpresionDataTable = CType(MyBase.Clone,SustitutivasSublineasImpresionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SustitutivasSublineasImpresionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDocSerie = MyBase.Columns("DocSerie")
            Me.columnDocNumero = MyBase.Columns("DocNumero")
            Me.columnDocLinea = MyBase.Columns("DocLinea")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
            Me.columnTotal_Sin_Dto_Linea = MyBase.Columns("Total_Sin_Dto_Linea")
            Me.columnDto1_Pct = MyBase.Columns("Dto1_Pct")
            Me.columnDto1_Importe = MyBase.Columns("Dto1_Importe")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
            Me.columnRegalo = MyBase.Columns("Regalo")
            Me.columnEntrada = MyBase.Columns("Entrada")
            Me.columnImprimir_Linea = MyBase.Columns("Imprimir_Linea")
            Me.columnDescrip_Oferta_Tda = MyBase.Columns("Descrip_Oferta_Tda")
            Me.columnTipo_Bono = MyBase.Columns("Tipo_Bono")
            Me.columnNumero_Bono = MyBase.Columns("Numero_Bono")
            Me.columnConsumicion = MyBase.Columns("Consumicion")
            Me.columnPrecio_Teorico_Venta = MyBase.Columns("Precio_Teorico_Venta")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDocSerie = New Global.System.Data.DataColumn("DocSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSerie)
            Me.columnDocNumero = New Global.System.Data.DataColumn("DocNumero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNumero)
            Me.columnDocLinea = New Global.System.Data.DataColumn("DocLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocLinea)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnSuplemento = New Global.System.Data.DataColumn("Suplemento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento)
            Me.columnTotal_Sin_Dto_Linea = New Global.System.Data.DataColumn("Total_Sin_Dto_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Sin_Dto_Linea)
            Me.columnDto1_Pct = New Global.System.Data.DataColumn("Dto1_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Pct)
            Me.columnDto1_Importe = New Global.System.Data.DataColumn("Dto1_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Importe)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
            Me.columnRegalo = New Global.System.Data.DataColumn("Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegalo)
            Me.columnEntrada = New Global.System.Data.DataColumn("Entrada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada)
            Me.columnImprimir_Linea = New Global.System.Data.DataColumn("Imprimir_Linea", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimir_Linea)
            Me.columnDescrip_Oferta_Tda = New Global.System.Data.DataColumn("Descrip_Oferta_Tda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip_Oferta_Tda)
            Me.columnTipo_Bono = New Global.System.Data.DataColumn("Tipo_Bono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Bono)
            Me.columnNumero_Bono = New Global.System.Data.DataColumn("Numero_Bono", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Bono)
            Me.columnConsumicion = New Global.System.Data.DataColumn("Consumicion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumicion)
            Me.columnPrecio_Teorico_Venta = New Global.System.Data.DataColumn("Precio_Teorico_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teorico_Venta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNumero, Me.columnLinea, Me.columnDocSerie, Me.columnDocNumero, Me.columnDocLinea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 10
            Me.columnNumero.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnDocSerie.AllowDBNull = false
            Me.columnDocSerie.MaxLength = 10
            Me.columnDocNumero.AllowDBNull = false
            Me.columnDocLinea.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnPLU.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnUnidades.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnSuplemento.AllowDBNull = false
            Me.columnTotal_Sin_Dto_Linea.AllowDBNull = false
            Me.columnDto1_Pct.AllowDBNull = false
            Me.columnDto1_Importe.AllowDBNull = false
            Me.columnTotal_Linea.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
            Me.columnHora.AllowDBNull = false
            Me.columnInvitacion.AllowDBNull = false
            Me.columnRegalo.AllowDBNull = false
            Me.columnEntrada.AllowDBNull = false
            Me.columnImprimir_Linea.AllowDBNull = false
            Me.columnDescrip_Oferta_Tda.AllowDBNull = false
            Me.columnDescrip_Oferta_Tda.MaxLength = 8
            Me.columnTipo_Bono.AllowDBNull = false
            Me.columnNumero_Bono.AllowDBNull = false
            Me.columnConsumicion.AllowDBNull = false
            Me.columnPrecio_Teorico_Venta.AllowDBNull = false
            Me.ExtendedProperties.Add("Generator_RowClassName", "SustitutivasSublineasImpresionRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "SustitutivasSublineasImpresionRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "SustitutivasSublineasImpresionRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "SustitutivasSublineasImpresionDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "SustitutivasSublineasImpresion")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableSustitutivasSublineasImpresion")
            Me.ExtendedProperties.Add("Generator_UserTableName", "SustitutivasSubLineasImpresion")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSustitutivasSublineasImpresionRow() As SustitutivasSublineasImpresionRow
            Return CType(Me.NewRow,SustitutivasSublineasImpresionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SustitutivasSublineasImpresionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SustitutivasSublineasImpresionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SustitutivasSublineasImpresionRowChangedEvent) Is Nothing) Then
                RaiseEvent SustitutivasSublineasImpresionRowChanged(Me, New SustitutivasSublineasImpresionRowChangeEvent(CType(e.Row,SustitutivasSublineasImpresionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SustitutivasSublineasImpresionRowChangingEvent) Is Nothing) Then
                RaiseEvent SustitutivasSublineasImpresionRowChanging(Me, New SustitutivasSublineasImpresionRowChangeEvent(CType(e.Row,SustitutivasSublineasImpresionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SustitutivasSublineasImpresionRowDeletedEvent) Is Nothing) Then
                RaiseEvent SustitutivasSublineasImpresionRowDeleted(Me, New SustitutivasSublineasImpresionRowChangeEvent(CType(e.Row,SustitutivasSublineasImpresionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SustitutivasSublineasImpresionRowDeletingEvent) Is Nothing) Then
                RaiseEvent SustitutivasSublineasImpresionRowDeleting(Me, New SustitutivasSublineasImpresionRowChangeEvent(CType(e.Row,SustitutivasSublineasImpresionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSustitutivasSublineasImpresionRow(ByVal row As SustitutivasSublineasImpresionRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsFacturasSustitutivas = New DsFacturasSustitutivas()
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
            attribute2.FixedValue = "SustitutivasSublineasImpresionDataTable"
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
    Partial Public Class FacturasSustitutivas_CabeceraRow
        Inherits Global.System.Data.DataRow
        
        Private tableFacturasSustitutivas_Cabecera As FacturasSustitutivas_CabeceraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturasSustitutivas_Cabecera = CType(Me.Table,FacturasSustitutivas_CabeceraDataTable)
        End Sub
        
    End Class
    
End Class
