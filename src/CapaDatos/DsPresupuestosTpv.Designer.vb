Option Strict Off
Option Explicit On

Partial Public Class DsPresupuestosTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PresupuestosTpv_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresupuestosTpv_CabeceraRow)
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnCodigo_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Cliente As Global.System.Data.DataColumn
        
        Private columnTelefono_Cliente As Global.System.Data.DataColumn
        
        Private columnImporte As Global.System.Data.DataColumn
        
        Private columnEmpleado As Global.System.Data.DataColumn
        
        Private columnDto_Pct As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera1 As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera2 As Global.System.Data.DataColumn
        
        Private columnNota_Cabecera3 As Global.System.Data.DataColumn
        
        Private columnPasadoA_Comanda As Global.System.Data.DataColumn
        
        Private columnNombreFiscal_Cliente As Global.System.Data.DataColumn
        
        Private columnPais_Cliente As Global.System.Data.DataColumn
        
        Private columnCP_Cliente As Global.System.Data.DataColumn
        
        Private columnDireccion_Cliente As Global.System.Data.DataColumn
        
        Private columnNIF_Cliente As Global.System.Data.DataColumn
        
        Private columnPoblacion_Cliente As Global.System.Data.DataColumn
        
        Private columnProvincia_Cliente As Global.System.Data.DataColumn
        
        Private columnCodigoPais_Cliente As Global.System.Data.DataColumn
        
        Private columnEmail_Cliente As Global.System.Data.DataColumn
        
        Private columnTipoDocumento_Cliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As PresupuestosTpv_CabeceraRow
            Get
                Return CType(Me.Rows(index),PresupuestosTpv_CabeceraRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosTpv_CabeceraRowChanging As PresupuestosTpv_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosTpv_CabeceraRowChanged As PresupuestosTpv_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosTpv_CabeceraRowDeleting As PresupuestosTpv_CabeceraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosTpv_CabeceraRowDeleted As PresupuestosTpv_CabeceraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPresupuestosTpv_CabeceraRow(ByVal row As PresupuestosTpv_CabeceraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPresupuestosTpv_CabeceraRow(ByVal Numero As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono_Cliente As String, ByVal Importe As Decimal, ByVal Empleado As Decimal, ByVal Dto_Pct As Decimal, ByVal Nota_Cabecera1 As String, ByVal Nota_Cabecera2 As String, ByVal Nota_Cabecera3 As String, ByVal PasadoA_Comanda As Boolean, ByVal NombreFiscal_Cliente As String, ByVal Pais_Cliente As String, ByVal CP_Cliente As String, ByVal Direccion_Cliente As String, ByVal NIF_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Provincia_Cliente As String, ByVal CodigoPais_Cliente As Integer, ByVal Email_Cliente As String, ByVal TipoDocumento_Cliente As Decimal) As PresupuestosTpv_CabeceraRow
            Dim rowPresupuestosTpv_CabeceraRow As PresupuestosTpv_CabeceraRow = CType(Me.NewRow,PresupuestosTpv_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Numero, Fecha, Codigo_Cliente, Nombre_Cliente, Telefono_Cliente, Importe, Empleado, Dto_Pct, Nota_Cabecera1, Nota_Cabecera2, Nota_Cabecera3, PasadoA_Comanda, NombreFiscal_Cliente, Pais_Cliente, CP_Cliente, Direccion_Cliente, NIF_Cliente, Poblacion_Cliente, Provincia_Cliente, CodigoPais_Cliente, Email_Cliente, TipoDocumento_Cliente}
            rowPresupuestosTpv_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPresupuestosTpv_CabeceraRow)
            Return rowPresupuestosTpv_CabeceraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByNumero(ByVal Numero As Decimal) As PresupuestosTpv_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Numero}),PresupuestosTpv_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PresupuestosTpv_CabeceraDataTable = CType(MyBase.Clone,PresupuestosTpv_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PresupuestosTpv_CabeceraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnTelefono_Cliente = MyBase.Columns("Telefono_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnDto_Pct = MyBase.Columns("Dto_Pct")
            Me.columnNota_Cabecera1 = MyBase.Columns("Nota_Cabecera1")
            Me.columnNota_Cabecera2 = MyBase.Columns("Nota_Cabecera2")
            Me.columnNota_Cabecera3 = MyBase.Columns("Nota_Cabecera3")
            Me.columnPasadoA_Comanda = MyBase.Columns("PasadoA_Comanda")
            Me.columnNombreFiscal_Cliente = MyBase.Columns("NombreFiscal_Cliente")
            Me.columnPais_Cliente = MyBase.Columns("Pais_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnDireccion_Cliente = MyBase.Columns("Direccion_Cliente")
            Me.columnNIF_Cliente = MyBase.Columns("NIF_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnProvincia_Cliente = MyBase.Columns("Provincia_Cliente")
            Me.columnCodigoPais_Cliente = MyBase.Columns("CodigoPais_Cliente")
            Me.columnEmail_Cliente = MyBase.Columns("Email_Cliente")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnTelefono_Cliente = New Global.System.Data.DataColumn("Telefono_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_Cliente)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnDto_Pct = New Global.System.Data.DataColumn("Dto_Pct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Pct)
            Me.columnNota_Cabecera1 = New Global.System.Data.DataColumn("Nota_Cabecera1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera1)
            Me.columnNota_Cabecera2 = New Global.System.Data.DataColumn("Nota_Cabecera2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera2)
            Me.columnNota_Cabecera3 = New Global.System.Data.DataColumn("Nota_Cabecera3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota_Cabecera3)
            Me.columnPasadoA_Comanda = New Global.System.Data.DataColumn("PasadoA_Comanda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasadoA_Comanda)
            Me.columnNombreFiscal_Cliente = New Global.System.Data.DataColumn("NombreFiscal_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreFiscal_Cliente)
            Me.columnPais_Cliente = New Global.System.Data.DataColumn("Pais_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPais_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnDireccion_Cliente = New Global.System.Data.DataColumn("Direccion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion_Cliente)
            Me.columnNIF_Cliente = New Global.System.Data.DataColumn("NIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnProvincia_Cliente = New Global.System.Data.DataColumn("Provincia_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia_Cliente)
            Me.columnCodigoPais_Cliente = New Global.System.Data.DataColumn("CodigoPais_Cliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoPais_Cliente)
            Me.columnEmail_Cliente = New Global.System.Data.DataColumn("Email_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Cliente)
            Me.columnTipoDocumento_Cliente = New Global.System.Data.DataColumn("TipoDocumento_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocumento_Cliente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumero}, true))
            Me.columnNumero.AllowDBNull = false
            Me.columnNumero.Unique = true
            Me.columnFecha.AllowDBNull = false
            Me.columnCodigo_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.AllowDBNull = false
            Me.columnNombre_Cliente.MaxLength = 40
            Me.columnTelefono_Cliente.AllowDBNull = false
            Me.columnTelefono_Cliente.MaxLength = 15
            Me.columnImporte.AllowDBNull = false
            Me.columnEmpleado.AllowDBNull = false
            Me.columnDto_Pct.AllowDBNull = false
            Me.columnNota_Cabecera1.AllowDBNull = false
            Me.columnNota_Cabecera1.MaxLength = 40
            Me.columnNota_Cabecera2.AllowDBNull = false
            Me.columnNota_Cabecera2.MaxLength = 40
            Me.columnNota_Cabecera3.AllowDBNull = false
            Me.columnNota_Cabecera3.MaxLength = 40
            Me.columnPasadoA_Comanda.AllowDBNull = false
            Me.columnNombreFiscal_Cliente.AllowDBNull = false
            Me.columnNombreFiscal_Cliente.MaxLength = 40
            Me.columnPais_Cliente.AllowDBNull = false
            Me.columnPais_Cliente.MaxLength = 40
            Me.columnCP_Cliente.AllowDBNull = false
            Me.columnCP_Cliente.MaxLength = 10
            Me.columnDireccion_Cliente.AllowDBNull = false
            Me.columnDireccion_Cliente.MaxLength = 40
            Me.columnNIF_Cliente.AllowDBNull = false
            Me.columnNIF_Cliente.MaxLength = 15
            Me.columnPoblacion_Cliente.AllowDBNull = false
            Me.columnPoblacion_Cliente.MaxLength = 40
            Me.columnProvincia_Cliente.AllowDBNull = false
            Me.columnProvincia_Cliente.MaxLength = 40
            Me.columnCodigoPais_Cliente.AllowDBNull = false
            Me.columnEmail_Cliente.AllowDBNull = false
            Me.columnEmail_Cliente.MaxLength = 60
            Me.columnTipoDocumento_Cliente.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPresupuestosTpv_CabeceraRow() As PresupuestosTpv_CabeceraRow
            Return CType(Me.NewRow,PresupuestosTpv_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PresupuestosTpv_CabeceraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PresupuestosTpv_CabeceraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PresupuestosTpv_CabeceraRowChangedEvent) Is Nothing) Then
                RaiseEvent PresupuestosTpv_CabeceraRowChanged(Me, New PresupuestosTpv_CabeceraRowChangeEvent(CType(e.Row,PresupuestosTpv_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PresupuestosTpv_CabeceraRowChangingEvent) Is Nothing) Then
                RaiseEvent PresupuestosTpv_CabeceraRowChanging(Me, New PresupuestosTpv_CabeceraRowChangeEvent(CType(e.Row,PresupuestosTpv_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PresupuestosTpv_CabeceraRowDeletedEvent) Is Nothing) Then
                RaiseEvent PresupuestosTpv_CabeceraRowDeleted(Me, New PresupuestosTpv_CabeceraRowChangeEvent(CType(e.Row,PresupuestosTpv_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PresupuestosTpv_CabeceraRowDeletingEvent) Is Nothing) Then
                RaiseEvent PresupuestosTpv_CabeceraRowDeleting(Me, New PresupuestosTpv_CabeceraRowChangeEvent(CType(e.Row,PresupuestosTpv_CabeceraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePresupuestosTpv_CabeceraRow(ByVal row As PresupuestosTpv_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPresupuestosTpv = New DsPresupuestosTpv()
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
            attribute2.FixedValue = "PresupuestosTpv_CabeceraDataTable"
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
    Partial Public Class PresupuestosTpv_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresupuestosTpv_LineasRow)
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnUnidades As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnNumero_Proporcion As Global.System.Data.DataColumn
        
        Private columnDto_Pct As Global.System.Data.DataColumn
        
        Private columnTotal_Linea As Global.System.Data.DataColumn
        
        Private columnEmpleado_Linea As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PresupuestosTpv_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosTpv_LineasRowChanging As PresupuestosTpv_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosTpv_LineasRowChanged As PresupuestosTpv_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosTpv_LineasRowDeleting As PresupuestosTpv_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PresupuestosTpv_LineasRowDeleted As PresupuestosTpv_LineasRowChangeEventHandler
        
    End Class
    
End Class
