Option Strict Off
Option Explicit On

Partial Public Class DsMonitorCocina
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CabeceraComandaDataTable
        Inherits Global.System.Data.TypedTableBase(Of CabeceraComandaRow)
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnNum_Comanda As Global.System.Data.DataColumn
        
        Private columnSalon_Barra As Global.System.Data.DataColumn
        
        Private columnNumeroReferencia As Global.System.Data.DataColumn
        
        Private columnNombreSalon As Global.System.Data.DataColumn
        
        Private columnNombreEmpleadoApertura As Global.System.Data.DataColumn
        
        Private columnComensales As Global.System.Data.DataColumn
        
        Private columnTipo_Comanda As Global.System.Data.DataColumn
        
        Private columnHoraAlta As Global.System.Data.DataColumn
        
        Private columnSuTurno As Global.System.Data.DataColumn
        
        Private columnHoraModificacion As Global.System.Data.DataColumn
        
        Private columnCodEmpleadoApertura As Global.System.Data.DataColumn
        
        Private columnCodEmpleadoUltimoEnvio As Global.System.Data.DataColumn
        
        Private columnNombreEmpleadoUltimoEnvio As Global.System.Data.DataColumn
        
        Private columnIdVending As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Comanda = MyBase.Columns("Num_Comanda")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnNumeroReferencia = MyBase.Columns("NumeroReferencia")
            Me.columnNombreSalon = MyBase.Columns("NombreSalon")
            Me.columnNombreEmpleadoApertura = MyBase.Columns("NombreEmpleadoApertura")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnTipo_Comanda = MyBase.Columns("Tipo_Comanda")
            Me.columnHoraAlta = MyBase.Columns("HoraAlta")
            Me.columnSuTurno = MyBase.Columns("SuTurno")
            Me.columnHoraModificacion = MyBase.Columns("HoraModificacion")
            Me.columnCodEmpleadoApertura = MyBase.Columns("CodEmpleadoApertura")
            Me.columnCodEmpleadoUltimoEnvio = MyBase.Columns("CodEmpleadoUltimoEnvio")
            Me.columnNombreEmpleadoUltimoEnvio = MyBase.Columns("NombreEmpleadoUltimoEnvio")
            Me.columnIdVending = MyBase.Columns("IdVending")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Comanda = New Global.System.Data.DataColumn("Num_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Comanda)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnNumeroReferencia = New Global.System.Data.DataColumn("NumeroReferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroReferencia)
            Me.columnNombreSalon = New Global.System.Data.DataColumn("NombreSalon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreSalon)
            Me.columnNombreEmpleadoApertura = New Global.System.Data.DataColumn("NombreEmpleadoApertura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmpleadoApertura)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnTipo_Comanda = New Global.System.Data.DataColumn("Tipo_Comanda", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comanda)
            Me.columnHoraAlta = New Global.System.Data.DataColumn("HoraAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraAlta)
            Me.columnSuTurno = New Global.System.Data.DataColumn("SuTurno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuTurno)
            Me.columnHoraModificacion = New Global.System.Data.DataColumn("HoraModificacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraModificacion)
            Me.columnCodEmpleadoApertura = New Global.System.Data.DataColumn("CodEmpleadoApertura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEmpleadoApertura)
            Me.columnCodEmpleadoUltimoEnvio = New Global.System.Data.DataColumn("CodEmpleadoUltimoEnvio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEmpleadoUltimoEnvio)
            Me.columnNombreEmpleadoUltimoEnvio = New Global.System.Data.DataColumn("NombreEmpleadoUltimoEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmpleadoUltimoEnvio)
            Me.columnIdVending = New Global.System.Data.DataColumn("IdVending", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdVending)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnNum_Comanda}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnNum_Comanda.AllowDBNull = false
            Me.columnSalon_Barra.AllowDBNull = false
            Me.columnNumeroReferencia.AllowDBNull = false
            Me.columnNombreSalon.AllowDBNull = false
            Me.columnNombreSalon.MaxLength = 50
            Me.columnNombreEmpleadoApertura.AllowDBNull = false
            Me.columnNombreEmpleadoApertura.MaxLength = 50
            Me.columnComensales.AllowDBNull = false
            Me.columnTipo_Comanda.AllowDBNull = false
            Me.columnHoraAlta.AllowDBNull = false
            Me.columnSuTurno.AllowDBNull = false
            Me.columnHoraModificacion.AllowDBNull = false
            Me.columnCodEmpleadoApertura.AllowDBNull = false
            Me.columnCodEmpleadoUltimoEnvio.AllowDBNull = false
            Me.columnNombreEmpleadoUltimoEnvio.AllowDBNull = false
            Me.columnNombreEmpleadoUltimoEnvio.MaxLength = 50
            Me.columnIdVending.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Function NewCabeceraComandaRow() As CabeceraComandaRow
            Return CType(Me.NewRow,CabeceraComandaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CabeceraComandaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CabeceraComandaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CabeceraComandaRowChanged(Me, New CabeceraComandaRowChangeEvent(CType(e.Row,CabeceraComandaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CabeceraComandaRowChanging(Me, New CabeceraComandaRowChangeEvent(CType(e.Row,CabeceraComandaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CabeceraComandaRowDeleted(Me, New CabeceraComandaRowChangeEvent(CType(e.Row,CabeceraComandaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CabeceraComandaRowDeleting(Me, New CabeceraComandaRowChangeEvent(CType(e.Row,CabeceraComandaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Sub RemoveCabeceraComandaRow(ByVal row As CabeceraComandaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsMonitorCocina = New DsMonitorCocina()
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
            attribute2.FixedValue = "CabeceraComandaDataTable"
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
    Partial Public Class NivelPlatosDataTable
        Inherits Global.System.Data.TypedTableBase(Of NivelPlatosRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnColorFondo As Global.System.Data.DataColumn
        
        Private columnColorLetra As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NivelPlatos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public ReadOnly Property ColorFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorFondo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public ReadOnly Property ColorLetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorLetra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NivelPlatosRow
            Get
                Return CType(Me.Rows(index),NivelPlatosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Event NivelPlatosRowChanging As NivelPlatosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Event NivelPlatosRowChanged As NivelPlatosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Event NivelPlatosRowDeleting As NivelPlatosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Event NivelPlatosRowDeleted As NivelPlatosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Overloads Sub AddNivelPlatosRow(ByVal row As NivelPlatosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Overloads Function AddNivelPlatosRow(ByVal Codigo As Byte, ByVal Descripcion As String, ByVal ColorFondo As Integer, ByVal ColorLetra As Integer) As NivelPlatosRow
            Dim rowNivelPlatosRow As NivelPlatosRow = CType(Me.NewRow,NivelPlatosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, ColorFondo, ColorLetra}
            rowNivelPlatosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNivelPlatosRow)
            Return rowNivelPlatosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Byte) As NivelPlatosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),NivelPlatosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NivelPlatosDataTable = CType(MyBase.Clone,NivelPlatosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NivelPlatosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnColorFondo = MyBase.Columns("ColorFondo")
            Me.columnColorLetra = MyBase.Columns("ColorLetra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnColorFondo = New Global.System.Data.DataColumn("ColorFondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorFondo)
            Me.columnColorLetra = New Global.System.Data.DataColumn("ColorLetra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorLetra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 50
            Me.columnColorFondo.AllowDBNull = false
            Me.columnColorLetra.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Public Function NewNivelPlatosRow() As NivelPlatosRow
            Return CType(Me.NewRow,NivelPlatosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NivelPlatosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NivelPlatosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NivelPlatosRowChanged(Me, New NivelPlatosRowChangeEvent(CType(e.Row,NivelPlatosRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator"& _ 
            "", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NivelPlatosRowChanging(Me, New NivelPlatosRowChangeEvent(CType(e.Row,NivelPlatosRow), e.Action))
        End Sub
        
    End Class
    
End Class
