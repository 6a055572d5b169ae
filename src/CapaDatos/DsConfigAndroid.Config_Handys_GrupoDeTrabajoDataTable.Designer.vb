Option Strict Off
Option Explicit On

Partial Public Class DsConfigAndroid
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Config_Handys_GrupoDeTrabajoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_Handys_GrupoDeTrabajoRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnCodGrupoTrabajo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnGrupo_Activo As Global.System.Data.DataColumn
        
        Private columnNum_Perfil_DepArt As Global.System.Data.DataColumn
        
        Private columnTipo_Documento As Global.System.Data.DataColumn
        
        Private columnImpresora As Global.System.Data.DataColumn
        
        Private columnDiseno As Global.System.Data.DataColumn
        
        Private columnImpresora_Comprobante As Global.System.Data.DataColumn
        
        Private columnDiseno_Comprobante As Global.System.Data.DataColumn
        
        Private columnSalon1 As Global.System.Data.DataColumn
        
        Private columnSalon2 As Global.System.Data.DataColumn
        
        Private columnSalon3 As Global.System.Data.DataColumn
        
        Private columnSalon4 As Global.System.Data.DataColumn
        
        Private columnSalon5 As Global.System.Data.DataColumn
        
        Private columnPeticion_Comensales As Global.System.Data.DataColumn
        
        Private columnAplicar_Hora_Feliz As Global.System.Data.DataColumn
        
        Private columnEdicion_Aut_Menu As Global.System.Data.DataColumn
        
        Private columnEdicion_Aut_FastFood As Global.System.Data.DataColumn
        
        Private columnPeticion_Cambio As Global.System.Data.DataColumn
        
        Private columnTipo_Visualizacion_Comanda As Global.System.Data.DataColumn
        
        Private columnPago_Directo As Global.System.Data.DataColumn
        
        Private columnNo_Permitir_Cambio_Empleado_Por_Operacion As Global.System.Data.DataColumn
        
        Private columnObligatorio_EntrarComensales As Global.System.Data.DataColumn
        
        Private columnUtilizar_FormasDePago_DelTpv As Global.System.Data.DataColumn
        
        Private columnPermitir_Cobrar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function FindByTerminalCodGrupoTrabajo(ByVal Terminal As Decimal, ByVal CodGrupoTrabajo As Decimal) As Config_Handys_GrupoDeTrabajoRow
            Return CType(Me.Rows.Find(New Object() {Terminal, CodGrupoTrabajo}),Config_Handys_GrupoDeTrabajoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_Handys_GrupoDeTrabajoDataTable = CType(MyBase.Clone,Config_Handys_GrupoDeTrabajoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_Handys_GrupoDeTrabajoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCodGrupoTrabajo = MyBase.Columns("CodGrupoTrabajo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnGrupo_Activo = MyBase.Columns("Grupo_Activo")
            Me.columnNum_Perfil_DepArt = MyBase.Columns("Num_Perfil_DepArt")
            Me.columnTipo_Documento = MyBase.Columns("Tipo_Documento")
            Me.columnImpresora = MyBase.Columns("Impresora")
            Me.columnDiseno = MyBase.Columns("Diseno")
            Me.columnImpresora_Comprobante = MyBase.Columns("Impresora_Comprobante")
            Me.columnDiseno_Comprobante = MyBase.Columns("Diseno_Comprobante")
            Me.columnSalon1 = MyBase.Columns("Salon1")
            Me.columnSalon2 = MyBase.Columns("Salon2")
            Me.columnSalon3 = MyBase.Columns("Salon3")
            Me.columnSalon4 = MyBase.Columns("Salon4")
            Me.columnSalon5 = MyBase.Columns("Salon5")
            Me.columnPeticion_Comensales = MyBase.Columns("Peticion_Comensales")
            Me.columnAplicar_Hora_Feliz = MyBase.Columns("Aplicar_Hora_Feliz")
            Me.columnEdicion_Aut_Menu = MyBase.Columns("Edicion_Aut_Menu")
            Me.columnEdicion_Aut_FastFood = MyBase.Columns("Edicion_Aut_FastFood")
            Me.columnPeticion_Cambio = MyBase.Columns("Peticion_Cambio")
            Me.columnTipo_Visualizacion_Comanda = MyBase.Columns("Tipo_Visualizacion_Comanda")
            Me.columnPago_Directo = MyBase.Columns("Pago_Directo")
            Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion = MyBase.Columns("No_Permitir_Cambio_Empleado_Por_Operacion")
            Me.columnObligatorio_EntrarComensales = MyBase.Columns("Obligatorio_EntrarComensales")
            Me.columnUtilizar_FormasDePago_DelTpv = MyBase.Columns("Utilizar_FormasDePago_DelTpv")
            Me.columnPermitir_Cobrar = MyBase.Columns("Permitir_Cobrar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCodGrupoTrabajo = New Global.System.Data.DataColumn("CodGrupoTrabajo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodGrupoTrabajo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnGrupo_Activo = New Global.System.Data.DataColumn("Grupo_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo_Activo)
            Me.columnNum_Perfil_DepArt = New Global.System.Data.DataColumn("Num_Perfil_DepArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Perfil_DepArt)
            Me.columnTipo_Documento = New Global.System.Data.DataColumn("Tipo_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Documento)
            Me.columnImpresora = New Global.System.Data.DataColumn("Impresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora)
            Me.columnDiseno = New Global.System.Data.DataColumn("Diseno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno)
            Me.columnImpresora_Comprobante = New Global.System.Data.DataColumn("Impresora_Comprobante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora_Comprobante)
            Me.columnDiseno_Comprobante = New Global.System.Data.DataColumn("Diseno_Comprobante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Comprobante)
            Me.columnSalon1 = New Global.System.Data.DataColumn("Salon1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon1)
            Me.columnSalon2 = New Global.System.Data.DataColumn("Salon2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon2)
            Me.columnSalon3 = New Global.System.Data.DataColumn("Salon3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon3)
            Me.columnSalon4 = New Global.System.Data.DataColumn("Salon4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon4)
            Me.columnSalon5 = New Global.System.Data.DataColumn("Salon5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon5)
            Me.columnPeticion_Comensales = New Global.System.Data.DataColumn("Peticion_Comensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeticion_Comensales)
            Me.columnAplicar_Hora_Feliz = New Global.System.Data.DataColumn("Aplicar_Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Hora_Feliz)
            Me.columnEdicion_Aut_Menu = New Global.System.Data.DataColumn("Edicion_Aut_Menu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdicion_Aut_Menu)
            Me.columnEdicion_Aut_FastFood = New Global.System.Data.DataColumn("Edicion_Aut_FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdicion_Aut_FastFood)
            Me.columnPeticion_Cambio = New Global.System.Data.DataColumn("Peticion_Cambio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeticion_Cambio)
            Me.columnTipo_Visualizacion_Comanda = New Global.System.Data.DataColumn("Tipo_Visualizacion_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Visualizacion_Comanda)
            Me.columnPago_Directo = New Global.System.Data.DataColumn("Pago_Directo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPago_Directo)
            Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion = New Global.System.Data.DataColumn("No_Permitir_Cambio_Empleado_Por_Operacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion)
            Me.columnObligatorio_EntrarComensales = New Global.System.Data.DataColumn("Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatorio_EntrarComensales)
            Me.columnUtilizar_FormasDePago_DelTpv = New Global.System.Data.DataColumn("Utilizar_FormasDePago_DelTpv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilizar_FormasDePago_DelTpv)
            Me.columnPermitir_Cobrar = New Global.System.Data.DataColumn("Permitir_Cobrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitir_Cobrar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnCodGrupoTrabajo}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnCodGrupoTrabajo.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 50
            Me.columnGrupo_Activo.AllowDBNull = false
            Me.columnNum_Perfil_DepArt.AllowDBNull = false
            Me.columnTipo_Documento.AllowDBNull = false
            Me.columnImpresora.AllowDBNull = false
            Me.columnDiseno.AllowDBNull = false
            Me.columnDiseno.MaxLength = 20
            Me.columnImpresora_Comprobante.AllowDBNull = false
            Me.columnDiseno_Comprobante.AllowDBNull = false
            Me.columnDiseno_Comprobante.MaxLength = 20
            Me.columnSalon1.AllowDBNull = false
            Me.columnSalon2.AllowDBNull = false
            Me.columnSalon3.AllowDBNull = false
            Me.columnSalon4.AllowDBNull = false
            Me.columnSalon5.AllowDBNull = false
            Me.columnPeticion_Comensales.AllowDBNull = false
            Me.columnAplicar_Hora_Feliz.AllowDBNull = false
            Me.columnEdicion_Aut_Menu.AllowDBNull = false
            Me.columnEdicion_Aut_FastFood.AllowDBNull = false
            Me.columnPeticion_Cambio.AllowDBNull = false
            Me.columnTipo_Visualizacion_Comanda.AllowDBNull = false
            Me.columnPago_Directo.AllowDBNull = false
            Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion.AllowDBNull = false
            Me.columnObligatorio_EntrarComensales.AllowDBNull = false
            Me.columnUtilizar_FormasDePago_DelTpv.AllowDBNull = false
            Me.columnPermitir_Cobrar.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewConfig_Handys_GrupoDeTrabajoRow() As Config_Handys_GrupoDeTrabajoRow
            Return CType(Me.NewRow,Config_Handys_GrupoDeTrabajoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_Handys_GrupoDeTrabajoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_Handys_GrupoDeTrabajoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_Handys_GrupoDeTrabajoRowChanged(Me, New Config_Handys_GrupoDeTrabajoRowChangeEvent(CType(e.Row,Config_Handys_GrupoDeTrabajoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_Handys_GrupoDeTrabajoRowChanging(Me, New Config_Handys_GrupoDeTrabajoRowChangeEvent(CType(e.Row,Config_Handys_GrupoDeTrabajoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_Handys_GrupoDeTrabajoRowDeleted(Me, New Config_Handys_GrupoDeTrabajoRowChangeEvent(CType(e.Row,Config_Handys_GrupoDeTrabajoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_Handys_GrupoDeTrabajoRowDeleting(Me, New Config_Handys_GrupoDeTrabajoRowChangeEvent(CType(e.Row,Config_Handys_GrupoDeTrabajoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveConfig_Handys_GrupoDeTrabajoRow(ByVal row As Config_Handys_GrupoDeTrabajoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsConfigAndroid = New DsConfigAndroid()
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
            attribute2.FixedValue = "Config_Handys_GrupoDeTrabajoDataTable"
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
    Partial Public Class Config_Android_FormasPagoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_Android_FormasPagoRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnCodGrupoTrabajo As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnFormaDePago As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Android_FormasPago"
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
        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodGrupoTrabajoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupoTrabajo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FormaDePagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaDePago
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_Android_FormasPagoRow
            Get
                Return CType(Me.Rows(index),Config_Android_FormasPagoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_Android_FormasPagoRowChanging As Config_Android_FormasPagoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_Android_FormasPagoRowChanged As Config_Android_FormasPagoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Config_Android_FormasPagoRowDeleting As Config_Android_FormasPagoRowChangeEventHandler
        
    End Class
    
End Class
