Option Strict Off
Option Explicit On

Partial Public Class DsArticulosJalsavelnda
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VistaJalsavelndaPlatosMenuPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaPlatosMenuPerfilRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnCodigoMenu As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnIndexGrupo As Global.System.Data.DataColumn
        
        Private columnCodPLU As Global.System.Data.DataColumn
        
        Private columnSuplemento1 As Global.System.Data.DataColumn
        
        Private columnSuplemento2 As Global.System.Data.DataColumn
        
        Private columnSuplemento3 As Global.System.Data.DataColumn
        
        Private columnSuplemento5 As Global.System.Data.DataColumn
        
        Private columnSuplemento4 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Ampliada As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnTieneAlergenos As Global.System.Data.DataColumn
        
        Private columnPerfilComentarios_Jalsavelnda As Global.System.Data.DataColumn
        
        Private columnDescripcion_Adicional As Global.System.Data.DataColumn
        
        Private columnPerfilComentarios_SyleNex As Global.System.Data.DataColumn
        
        Private columnRutaGrafico_SyleNex As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddVistaJalsavelndaPlatosMenuPerfilRow(ByVal Perfil As Decimal, ByVal CodigoMenu As Decimal, ByVal Linea As Decimal, ByVal IndexGrupo As Decimal, ByVal CodPLU As Decimal, ByVal Suplemento1 As Decimal, ByVal Suplemento2 As Decimal, ByVal Suplemento3 As Decimal, ByVal Suplemento5 As Decimal, ByVal Suplemento4 As Decimal, ByVal Descripcion_Ampliada As String, ByVal Descripcion As String, ByVal Ruta_Grafico As String, ByVal TieneAlergenos As Boolean, ByVal PerfilComentarios_Jalsavelnda As Decimal, ByVal Descripcion_Adicional As String, ByVal PerfilComentarios_SyleNex As Decimal, ByVal RutaGrafico_SyleNex As String) As VistaJalsavelndaPlatosMenuPerfilRow
            Dim rowVistaJalsavelndaPlatosMenuPerfilRow As VistaJalsavelndaPlatosMenuPerfilRow = CType(Me.NewRow,VistaJalsavelndaPlatosMenuPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, CodigoMenu, Linea, IndexGrupo, CodPLU, Suplemento1, Suplemento2, Suplemento3, Suplemento5, Suplemento4, Descripcion_Ampliada, Descripcion, Ruta_Grafico, TieneAlergenos, PerfilComentarios_Jalsavelnda, Descripcion_Adicional, PerfilComentarios_SyleNex, RutaGrafico_SyleNex}
            rowVistaJalsavelndaPlatosMenuPerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaJalsavelndaPlatosMenuPerfilRow)
            Return rowVistaJalsavelndaPlatosMenuPerfilRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByPerfilCodigoMenuLinea(ByVal Perfil As Decimal, ByVal CodigoMenu As Decimal, ByVal Linea As Decimal) As VistaJalsavelndaPlatosMenuPerfilRow
            Return CType(Me.Rows.Find(New Object() {Perfil, CodigoMenu, Linea}),VistaJalsavelndaPlatosMenuPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaPlatosMenuPerfilDataTable = CType(MyBase.Clone,VistaJalsavelndaPlatosMenuPerfilDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaPlatosMenuPerfilDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnCodigoMenu = MyBase.Columns("CodigoMenu")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIndexGrupo = MyBase.Columns("IndexGrupo")
            Me.columnCodPLU = MyBase.Columns("CodPLU")
            Me.columnSuplemento1 = MyBase.Columns("Suplemento1")
            Me.columnSuplemento2 = MyBase.Columns("Suplemento2")
            Me.columnSuplemento3 = MyBase.Columns("Suplemento3")
            Me.columnSuplemento5 = MyBase.Columns("Suplemento5")
            Me.columnSuplemento4 = MyBase.Columns("Suplemento4")
            Me.columnDescripcion_Ampliada = MyBase.Columns("Descripcion_Ampliada")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnTieneAlergenos = MyBase.Columns("TieneAlergenos")
            Me.columnPerfilComentarios_Jalsavelnda = MyBase.Columns("PerfilComentarios_Jalsavelnda")
            Me.columnDescripcion_Adicional = MyBase.Columns("Descripcion_Adicional")
            Me.columnPerfilComentarios_SyleNex = MyBase.Columns("PerfilComentarios_SyleNex")
            Me.columnRutaGrafico_SyleNex = MyBase.Columns("RutaGrafico_SyleNex")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnCodigoMenu = New Global.System.Data.DataColumn("CodigoMenu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoMenu)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIndexGrupo = New Global.System.Data.DataColumn("IndexGrupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndexGrupo)
            Me.columnCodPLU = New Global.System.Data.DataColumn("CodPLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPLU)
            Me.columnSuplemento1 = New Global.System.Data.DataColumn("Suplemento1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento1)
            Me.columnSuplemento2 = New Global.System.Data.DataColumn("Suplemento2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento2)
            Me.columnSuplemento3 = New Global.System.Data.DataColumn("Suplemento3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento3)
            Me.columnSuplemento5 = New Global.System.Data.DataColumn("Suplemento5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento5)
            Me.columnSuplemento4 = New Global.System.Data.DataColumn("Suplemento4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento4)
            Me.columnDescripcion_Ampliada = New Global.System.Data.DataColumn("Descripcion_Ampliada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnTieneAlergenos = New Global.System.Data.DataColumn("TieneAlergenos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneAlergenos)
            Me.columnPerfilComentarios_Jalsavelnda = New Global.System.Data.DataColumn("PerfilComentarios_Jalsavelnda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilComentarios_Jalsavelnda)
            Me.columnDescripcion_Adicional = New Global.System.Data.DataColumn("Descripcion_Adicional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Adicional)
            Me.columnPerfilComentarios_SyleNex = New Global.System.Data.DataColumn("PerfilComentarios_SyleNex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilComentarios_SyleNex)
            Me.columnRutaGrafico_SyleNex = New Global.System.Data.DataColumn("RutaGrafico_SyleNex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaGrafico_SyleNex)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnCodigoMenu, Me.columnLinea}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnCodigoMenu.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnIndexGrupo.AllowDBNull = false
            Me.columnCodPLU.AllowDBNull = false
            Me.columnSuplemento1.AllowDBNull = false
            Me.columnSuplemento2.AllowDBNull = false
            Me.columnSuplemento3.AllowDBNull = false
            Me.columnSuplemento5.AllowDBNull = false
            Me.columnSuplemento4.AllowDBNull = false
            Me.columnDescripcion_Ampliada.AllowDBNull = false
            Me.columnDescripcion_Ampliada.MaxLength = 8000
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnRuta_Grafico.AllowDBNull = false
            Me.columnRuta_Grafico.MaxLength = 100
            Me.columnTieneAlergenos.AllowDBNull = false
            Me.columnPerfilComentarios_Jalsavelnda.AllowDBNull = false
            Me.columnDescripcion_Adicional.AllowDBNull = false
            Me.columnDescripcion_Adicional.MaxLength = 8000
            Me.columnPerfilComentarios_SyleNex.AllowDBNull = false
            Me.columnRutaGrafico_SyleNex.AllowDBNull = false
            Me.columnRutaGrafico_SyleNex.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewVistaJalsavelndaPlatosMenuPerfilRow() As VistaJalsavelndaPlatosMenuPerfilRow
            Return CType(Me.NewRow,VistaJalsavelndaPlatosMenuPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaPlatosMenuPerfilRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaPlatosMenuPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VistaJalsavelndaPlatosMenuPerfilRowChangedEvent) Is Nothing) Then
                RaiseEvent VistaJalsavelndaPlatosMenuPerfilRowChanged(Me, New VistaJalsavelndaPlatosMenuPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaPlatosMenuPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VistaJalsavelndaPlatosMenuPerfilRowChangingEvent) Is Nothing) Then
                RaiseEvent VistaJalsavelndaPlatosMenuPerfilRowChanging(Me, New VistaJalsavelndaPlatosMenuPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaPlatosMenuPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VistaJalsavelndaPlatosMenuPerfilRowDeletedEvent) Is Nothing) Then
                RaiseEvent VistaJalsavelndaPlatosMenuPerfilRowDeleted(Me, New VistaJalsavelndaPlatosMenuPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaPlatosMenuPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VistaJalsavelndaPlatosMenuPerfilRowDeletingEvent) Is Nothing) Then
                RaiseEvent VistaJalsavelndaPlatosMenuPerfilRowDeleting(Me, New VistaJalsavelndaPlatosMenuPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaPlatosMenuPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveVistaJalsavelndaPlatosMenuPerfilRow(ByVal row As VistaJalsavelndaPlatosMenuPerfilRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsArticulosJalsavelnda = New DsArticulosJalsavelnda()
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
            attribute2.FixedValue = "VistaJalsavelndaPlatosMenuPerfilDataTable"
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
    Partial Public Class VistaJalsavelndaGruposDeMenuPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaGruposDeMenuPerfilRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnCodigoAsocMenu As Global.System.Data.DataColumn
        
        Private columnIndiceGrupo As Global.System.Data.DataColumn
        
        Private columnDescripcionDelGrupo As Global.System.Data.DataColumn
        
        Private columnNivelPlato As Global.System.Data.DataColumn
        
        Private columnGrafico As Global.System.Data.DataColumn
        
        Private columnCodGrupo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaGruposDeMenuPerfil"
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
        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodigoAsocMenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAsocMenu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndiceGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceGrupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionDelGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionDelGrupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NivelPlatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivelPlato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrafico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodGrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodGrupo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaJalsavelndaGruposDeMenuPerfilRow
            Get
                Return CType(Me.Rows(index),VistaJalsavelndaGruposDeMenuPerfilRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaJalsavelndaGruposDeMenuPerfilRowChanging As VistaJalsavelndaGruposDeMenuPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaJalsavelndaGruposDeMenuPerfilRowChanged As VistaJalsavelndaGruposDeMenuPerfilRowChangeEventHandler
        
    End Class
    
End Class
