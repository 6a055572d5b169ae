Partial Public Class DsDocumentos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Documentos_SuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Documentos_SuplementosRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_SuplementosRowChanged As Documentos_SuplementosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_SuplementosRowDeleting As Documentos_SuplementosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_SuplementosRowDeleted As Documentos_SuplementosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDocumentos_SuplementosRow(ByVal row As Documentos_SuplementosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDocumentos_SuplementosRow(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea_Documentos As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Total_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Total_Real_Linea As Decimal, ByVal IVA As Decimal, ByVal Base As Decimal, ByVal Importe_IVA As Decimal, ByVal IVA_Incluido As Boolean, ByVal Departamento As Decimal, ByVal Departamento_Principal As Decimal, ByVal Personal As Boolean, ByVal Regalo As Boolean, ByVal Turno As Decimal, ByVal Precio_Teorico_Venta As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal Num_Proporcion As Decimal, ByVal Uds_Proporcion As Decimal, ByVal PLU_Descontar_Proporcion As Decimal, ByVal Suplemento_De_Menu As Boolean, ByVal Linea_Desglose As Decimal, ByVal Puntos_Regalo As Decimal, ByVal Tipo_Vip As Decimal, ByVal Invitacion As Boolean, ByVal PLU_Principal As Decimal, ByVal PLU_Mitad2 As Decimal, ByVal GUID_Item() As Byte, ByVal Tipo_Opcion_Idioma As Decimal) As Documentos_SuplementosRow
            Dim rowDocumentos_SuplementosRow As Documentos_SuplementosRow = CType(Me.NewRow,Documentos_SuplementosRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Linea_Documentos, Linea, Tipo, Terminal, Fecha, PLU, Descripcion, Unidades, Precio, Total_Linea, Total_Con_Rec_Dto, Total_Real_Linea, IVA, Base, Importe_IVA, IVA_Incluido, Departamento, Departamento_Principal, Personal, Regalo, Turno, Precio_Teorico_Venta, PMC, UPC, Num_Proporcion, Uds_Proporcion, PLU_Descontar_Proporcion, Suplemento_De_Menu, Linea_Desglose, Puntos_Regalo, Tipo_Vip, Invitacion, PLU_Principal, PLU_Mitad2, GUID_Item, Tipo_Opcion_Idioma}
            rowDocumentos_SuplementosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentos_SuplementosRow)
            Return rowDocumentos_SuplementosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNumeroLinea_DocumentosLinea(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea_Documentos As Decimal, ByVal Linea As Decimal) As Documentos_SuplementosRow
            Return CType(Me.Rows.Find(New Object() {Serie, Numero, Linea_Documentos, Linea}),Documentos_SuplementosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Documentos_SuplementosDataTable = CType(MyBase.Clone,Documentos_SuplementosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Documentos_SuplementosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea_Documentos = MyBase.Columns("Linea_Documentos")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnBase = MyBase.Columns("Base")
            Me.columnImporte_IVA = MyBase.Columns("Importe_IVA")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDepartamento_Principal = MyBase.Columns("Departamento_Principal")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnRegalo = MyBase.Columns("Regalo")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnPrecio_Teorico_Venta = MyBase.Columns("Precio_Teorico_Venta")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnNum_Proporcion = MyBase.Columns("Num_Proporcion")
            Me.columnUds_Proporcion = MyBase.Columns("Uds_Proporcion")
            Me.columnPLU_Descontar_Proporcion = MyBase.Columns("PLU_Descontar_Proporcion")
            Me.columnSuplemento_De_Menu = MyBase.Columns("Suplemento_De_Menu")
            Me.columnLinea_Desglose = MyBase.Columns("Linea_Desglose")
            Me.columnPuntos_Regalo = MyBase.Columns("Puntos_Regalo")
            Me.columnTipo_Vip = MyBase.Columns("Tipo_Vip")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
            Me.columnPLU_Principal = MyBase.Columns("PLU_Principal")
            Me.columnPLU_Mitad2 = MyBase.Columns("PLU_Mitad2")
            Me.columnGUID_Item = MyBase.Columns("GUID_Item")
            Me.columnTipo_Opcion_Idioma = MyBase.Columns("Tipo_Opcion_Idioma")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnLinea_Documentos = New Global.System.Data.DataColumn("Linea_Documentos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Documentos)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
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
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnBase = New Global.System.Data.DataColumn("Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase)
            Me.columnImporte_IVA = New Global.System.Data.DataColumn("Importe_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDepartamento_Principal = New Global.System.Data.DataColumn("Departamento_Principal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Principal)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnRegalo = New Global.System.Data.DataColumn("Regalo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegalo)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnPrecio_Teorico_Venta = New Global.System.Data.DataColumn("Precio_Teorico_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teorico_Venta)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnNum_Proporcion = New Global.System.Data.DataColumn("Num_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proporcion)
            Me.columnUds_Proporcion = New Global.System.Data.DataColumn("Uds_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Proporcion)
            Me.columnPLU_Descontar_Proporcion = New Global.System.Data.DataColumn("PLU_Descontar_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Descontar_Proporcion)
            Me.columnSuplemento_De_Menu = New Global.System.Data.DataColumn("Suplemento_De_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento_De_Menu)
            Me.columnLinea_Desglose = New Global.System.Data.DataColumn("Linea_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Desglose)
            Me.columnPuntos_Regalo = New Global.System.Data.DataColumn("Puntos_Regalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Regalo)
            Me.columnTipo_Vip = New Global.System.Data.DataColumn("Tipo_Vip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Vip)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
            Me.columnPLU_Principal = New Global.System.Data.DataColumn("PLU_Principal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Principal)
            Me.columnPLU_Mitad2 = New Global.System.Data.DataColumn("PLU_Mitad2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Mitad2)
            Me.columnGUID_Item = New Global.System.Data.DataColumn("GUID_Item", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID_Item)
            Me.columnTipo_Opcion_Idioma = New Global.System.Data.DataColumn("Tipo_Opcion_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Opcion_Idioma)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNumero, Me.columnLinea_Documentos, Me.columnLinea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 10
            Me.columnNumero.AllowDBNull = false
            Me.columnLinea_Documentos.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnPLU.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnUnidades.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnTotal_Linea.AllowDBNull = false
            Me.columnTotal_Con_Rec_Dto.AllowDBNull = false
            Me.columnTotal_Real_Linea.AllowDBNull = false
            Me.columnIVA.AllowDBNull = false
            Me.columnBase.AllowDBNull = false
            Me.columnImporte_IVA.AllowDBNull = false
            Me.columnIVA_Incluido.AllowDBNull = false
            Me.columnDepartamento.AllowDBNull = false
            Me.columnDepartamento_Principal.AllowDBNull = false
            Me.columnPersonal.AllowDBNull = false
            Me.columnRegalo.AllowDBNull = false
            Me.columnTurno.AllowDBNull = false
            Me.columnPrecio_Teorico_Venta.AllowDBNull = false
            Me.columnPMC.AllowDBNull = false
            Me.columnUPC.AllowDBNull = false
            Me.columnNum_Proporcion.AllowDBNull = false
            Me.columnUds_Proporcion.AllowDBNull = false
            Me.columnPLU_Descontar_Proporcion.AllowDBNull = false
            Me.columnSuplemento_De_Menu.AllowDBNull = false
            Me.columnLinea_Desglose.AllowDBNull = false
            Me.columnPuntos_Regalo.AllowDBNull = false
            Me.columnTipo_Vip.AllowDBNull = false
            Me.columnInvitacion.AllowDBNull = false
            Me.columnPLU_Principal.AllowDBNull = false
            Me.columnPLU_Mitad2.AllowDBNull = false
            Me.columnGUID_Item.AllowDBNull = false
            Me.columnTipo_Opcion_Idioma.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDocumentos_SuplementosRow() As Documentos_SuplementosRow
            Return CType(Me.NewRow,Documentos_SuplementosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Documentos_SuplementosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Documentos_SuplementosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Documentos_SuplementosRowChangedEvent) Is Nothing) Then
                RaiseEvent Documentos_SuplementosRowChanged(Me, New Documentos_SuplementosRowChangeEvent(CType(e.Row,Documentos_SuplementosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Documentos_SuplementosRowChangingEvent) Is Nothing) Then
                RaiseEvent Documentos_SuplementosRowChanging(Me, New Documentos_SuplementosRowChangeEvent(CType(e.Row,Documentos_SuplementosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Documentos_SuplementosRowDeletedEvent) Is Nothing) Then
                RaiseEvent Documentos_SuplementosRowDeleted(Me, New Documentos_SuplementosRowChangeEvent(CType(e.Row,Documentos_SuplementosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Documentos_SuplementosRowDeletingEvent) Is Nothing) Then
                RaiseEvent Documentos_SuplementosRowDeleting(Me, New Documentos_SuplementosRowChangeEvent(CType(e.Row,Documentos_SuplementosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDocumentos_SuplementosRow(ByVal row As Documentos_SuplementosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsDocumentos = New DsDocumentos()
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
            attribute2.FixedValue = "Documentos_SuplementosDataTable"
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
    Partial Public Class Documentos_PacksDataTable
        Inherits Global.System.Data.TypedTableBase(Of Documentos_PacksRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnLinea_Documentos As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnTotal_Linea As Global.System.Data.DataColumn
        
        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn
        
        Private columnTurno As Global.System.Data.DataColumn
        
        Private columnInvitacion As Global.System.Data.DataColumn
        
        Private columnPersonal As Global.System.Data.DataColumn
        
        Private columnPLU_Principal As Global.System.Data.DataColumn
        
        Private columnGrupo As Global.System.Data.DataColumn
        
        Private columnSumarPrecio As Global.System.Data.DataColumn
        
        Private columnGUID_Item As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Documentos_Packs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_PacksRowChanging As Documentos_PacksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_PacksRowChanged As Documentos_PacksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_PacksRowDeleting As Documentos_PacksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Documentos_PacksRowDeleted As Documentos_PacksRowChangeEventHandler
        
    End Class
    
End Class
