Option Strict Off
Option Explicit On

Partial Public Class DsDocumentosIdioma
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocLinSupleIdiomaImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocLinSupleIdiomaImpresionAuxRow)
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnLinea_Documentos As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodigo_Idioma As Global.System.Data.DataColumn
        
        Private columnDescripcion_General As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_1 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnTipoOpcionIdioma_Ppal As Global.System.Data.DataColumn
        
        Private columnTipo_Opcion_Idioma As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocLinSupleIdiomaImpresionAuxRowChanging As DocLinSupleIdiomaImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocLinSupleIdiomaImpresionAuxRowChanged As DocLinSupleIdiomaImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocLinSupleIdiomaImpresionAuxRowDeleting As DocLinSupleIdiomaImpresionAuxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DocLinSupleIdiomaImpresionAuxRowDeleted As DocLinSupleIdiomaImpresionAuxRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDocLinSupleIdiomaImpresionAuxRow(ByVal row As DocLinSupleIdiomaImpresionAuxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDocLinSupleIdiomaImpresionAuxRow( _
                    ByVal Serie As String,  _
                    ByVal Numero As Decimal,  _
                    ByVal Linea_Documentos As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Codigo_Idioma As Decimal,  _
                    ByVal Descripcion_General As String,  _
                    ByVal Descripcion_Proporcion_1 As String,  _
                    ByVal Descripcion_Proporcion_2 As String,  _
                    ByVal Descripcion_Proporcion_3 As String,  _
                    ByVal Descripcion_Proporcion_4 As String,  _
                    ByVal Descripcion_Proporcion_5 As String,  _
                    ByVal Descripcion_Proporcion_6 As String,  _
                    ByVal Descripcion_Proporcion_7 As String,  _
                    ByVal Descripcion_Proporcion_8 As String,  _
                    ByVal Descripcion_Proporcion_9 As String,  _
                    ByVal TipoOpcionIdioma_Ppal As Decimal,  _
                    ByVal Tipo_Opcion_Idioma As Decimal) As DocLinSupleIdiomaImpresionAuxRow
            Dim rowDocLinSupleIdiomaImpresionAuxRow As DocLinSupleIdiomaImpresionAuxRow = CType(Me.NewRow,DocLinSupleIdiomaImpresionAuxRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Linea_Documentos, Linea, Codigo_Idioma, Descripcion_General, Descripcion_Proporcion_1, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, TipoOpcionIdioma_Ppal, Tipo_Opcion_Idioma}
            rowDocLinSupleIdiomaImpresionAuxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocLinSupleIdiomaImpresionAuxRow)
            Return rowDocLinSupleIdiomaImpresionAuxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerieNumeroLinea_DocumentosLinea(ByVal Serie As String, ByVal Numero As Decimal, ByVal Linea_Documentos As Decimal, ByVal Linea As Decimal) As DocLinSupleIdiomaImpresionAuxRow
            Return CType(Me.Rows.Find(New Object() {Serie, Numero, Linea_Documentos, Linea}),DocLinSupleIdiomaImpresionAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocLinSupleIdiomaImpresionAuxDataTable = CType(MyBase.Clone,DocLinSupleIdiomaImpresionAuxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocLinSupleIdiomaImpresionAuxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnLinea_Documentos = MyBase.Columns("Linea_Documentos")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
            Me.columnDescripcion_General = MyBase.Columns("Descripcion_General")
            Me.columnDescripcion_Proporcion_1 = MyBase.Columns("Descripcion_Proporcion_1")
            Me.columnDescripcion_Proporcion_2 = MyBase.Columns("Descripcion_Proporcion_2")
            Me.columnDescripcion_Proporcion_3 = MyBase.Columns("Descripcion_Proporcion_3")
            Me.columnDescripcion_Proporcion_4 = MyBase.Columns("Descripcion_Proporcion_4")
            Me.columnDescripcion_Proporcion_5 = MyBase.Columns("Descripcion_Proporcion_5")
            Me.columnDescripcion_Proporcion_6 = MyBase.Columns("Descripcion_Proporcion_6")
            Me.columnDescripcion_Proporcion_7 = MyBase.Columns("Descripcion_Proporcion_7")
            Me.columnDescripcion_Proporcion_8 = MyBase.Columns("Descripcion_Proporcion_8")
            Me.columnDescripcion_Proporcion_9 = MyBase.Columns("Descripcion_Proporcion_9")
            Me.columnTipoOpcionIdioma_Ppal = MyBase.Columns("TipoOpcionIdioma_Ppal")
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
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.columnDescripcion_General = New Global.System.Data.DataColumn("Descripcion_General", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_General)
            Me.columnDescripcion_Proporcion_1 = New Global.System.Data.DataColumn("Descripcion_Proporcion_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_1)
            Me.columnDescripcion_Proporcion_2 = New Global.System.Data.DataColumn("Descripcion_Proporcion_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_2)
            Me.columnDescripcion_Proporcion_3 = New Global.System.Data.DataColumn("Descripcion_Proporcion_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_3)
            Me.columnDescripcion_Proporcion_4 = New Global.System.Data.DataColumn("Descripcion_Proporcion_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_4)
            Me.columnDescripcion_Proporcion_5 = New Global.System.Data.DataColumn("Descripcion_Proporcion_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_5)
            Me.columnDescripcion_Proporcion_6 = New Global.System.Data.DataColumn("Descripcion_Proporcion_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_6)
            Me.columnDescripcion_Proporcion_7 = New Global.System.Data.DataColumn("Descripcion_Proporcion_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_7)
            Me.columnDescripcion_Proporcion_8 = New Global.System.Data.DataColumn("Descripcion_Proporcion_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_8)
            Me.columnDescripcion_Proporcion_9 = New Global.System.Data.DataColumn("Descripcion_Proporcion_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Proporcion_9)
            Me.columnTipoOpcionIdioma_Ppal = New Global.System.Data.DataColumn("TipoOpcionIdioma_Ppal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOpcionIdioma_Ppal)
            Me.columnTipo_Opcion_Idioma = New Global.System.Data.DataColumn("Tipo_Opcion_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Opcion_Idioma)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie, Me.columnNumero, Me.columnLinea_Documentos, Me.columnLinea}, true))
            Me.columnSerie.AllowDBNull = false
            Me.columnSerie.MaxLength = 10
            Me.columnNumero.AllowDBNull = false
            Me.columnLinea_Documentos.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnCodigo_Idioma.AllowDBNull = false
            Me.columnDescripcion_General.AllowDBNull = false
            Me.columnDescripcion_General.MaxLength = 40
            Me.columnDescripcion_Proporcion_1.AllowDBNull = false
            Me.columnDescripcion_Proporcion_1.MaxLength = 40
            Me.columnDescripcion_Proporcion_2.AllowDBNull = false
            Me.columnDescripcion_Proporcion_2.MaxLength = 40
            Me.columnDescripcion_Proporcion_3.AllowDBNull = false
            Me.columnDescripcion_Proporcion_3.MaxLength = 40
            Me.columnDescripcion_Proporcion_4.AllowDBNull = false
            Me.columnDescripcion_Proporcion_4.MaxLength = 40
            Me.columnDescripcion_Proporcion_5.AllowDBNull = false
            Me.columnDescripcion_Proporcion_5.MaxLength = 40
            Me.columnDescripcion_Proporcion_6.AllowDBNull = false
            Me.columnDescripcion_Proporcion_6.MaxLength = 40
            Me.columnDescripcion_Proporcion_7.AllowDBNull = false
            Me.columnDescripcion_Proporcion_7.MaxLength = 40
            Me.columnDescripcion_Proporcion_8.AllowDBNull = false
            Me.columnDescripcion_Proporcion_8.MaxLength = 40
            Me.columnDescripcion_Proporcion_9.AllowDBNull = false
            Me.columnDescripcion_Proporcion_9.MaxLength = 40
            Me.columnTipoOpcionIdioma_Ppal.AllowDBNull = false
            Me.columnTipo_Opcion_Idioma.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDocLinSupleIdiomaImpresionAuxRow() As DocLinSupleIdiomaImpresionAuxRow
            Return CType(Me.NewRow,DocLinSupleIdiomaImpresionAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocLinSupleIdiomaImpresionAuxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocLinSupleIdiomaImpresionAuxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocLinSupleIdiomaImpresionAuxRowChangedEvent) Is Nothing) Then
                RaiseEvent DocLinSupleIdiomaImpresionAuxRowChanged(Me, New DocLinSupleIdiomaImpresionAuxRowChangeEvent(CType(e.Row,DocLinSupleIdiomaImpresionAuxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocLinSupleIdiomaImpresionAuxRowChangingEvent) Is Nothing) Then
                RaiseEvent DocLinSupleIdiomaImpresionAuxRowChanging(Me, New DocLinSupleIdiomaImpresionAuxRowChangeEvent(CType(e.Row,DocLinSupleIdiomaImpresionAuxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocLinSupleIdiomaImpresionAuxRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocLinSupleIdiomaImpresionAuxRowDeleted(Me, New DocLinSupleIdiomaImpresionAuxRowChangeEvent(CType(e.Row,DocLinSupleIdiomaImpresionAuxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocLinSupleIdiomaImpresionAuxRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocLinSupleIdiomaImpresionAuxRowDeleting(Me, New DocLinSupleIdiomaImpresionAuxRowChangeEvent(CType(e.Row,DocLinSupleIdiomaImpresionAuxRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDocLinSupleIdiomaImpresionAuxRow(ByVal row As DocLinSupleIdiomaImpresionAuxRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsDocumentosIdioma = New DsDocumentosIdioma()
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
            attribute2.FixedValue = "DocLinSupleIdiomaImpresionAuxDataTable"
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
    Partial Public Class DocLinIdiomaFRAImpresionAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocLinIdiomaFRAImpresionAuxRow)
        
        Private columnCodSerie As Global.System.Data.DataColumn
        
        Private columnCodNumero As Global.System.Data.DataColumn
        
        Private columnSerie As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnNumero As Global.System.Data.DataColumn
        
        Private columnTerminal As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCodigo_Idioma As Global.System.Data.DataColumn
        
        Private columnDescripcion_General As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_1 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnTipo_Opcion_Idioma As Global.System.Data.DataColumn
        
    End Class
    
End Class
