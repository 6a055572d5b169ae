Partial Public Class DsPerfilesTpv
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tpv_DepartamentosAsociadosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tpv_DepartamentosAsociadosPerfilRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnLineaDepar As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnPosicion As Global.System.Data.DataColumn
        
        Private columnDepartamento As Global.System.Data.DataColumn
        
        Private columnSubDepartamento As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnDesc_Grafico_Lin1 As Global.System.Data.DataColumn
        
        Private columnDesc_Grafico_Lin2 As Global.System.Data.DataColumn
        
        Private columnDesc_Grafico_Lin3 As Global.System.Data.DataColumn
        
        Private columnNivel_Impresion As Global.System.Data.DataColumn
        
        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn
        
        Private columnColor_Fondo As Global.System.Data.DataColumn
        
        Private columnColor_Letra As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_DepartamentosAsociadosPerfilRowChanging As Tpv_DepartamentosAsociadosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_DepartamentosAsociadosPerfilRowChanged As Tpv_DepartamentosAsociadosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_DepartamentosAsociadosPerfilRowDeleting As Tpv_DepartamentosAsociadosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Tpv_DepartamentosAsociadosPerfilRowDeleted As Tpv_DepartamentosAsociadosPerfilRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTpv_DepartamentosAsociadosPerfilRow(ByVal row As Tpv_DepartamentosAsociadosPerfilRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTpv_DepartamentosAsociadosPerfilRow( _
                    ByVal Perfil As Decimal,  _
                    ByVal parentDepartamentos_PerfilesRowByDepartamentosAsociados As Departamentos_PerfilesRow,  _
                    ByVal Linea As Decimal,  _
                    ByVal Posicion As Decimal,  _
                    ByVal Departamento As Decimal,  _
                    ByVal SubDepartamento As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Descripcion_Abreviada As String,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal Desc_Grafico_Lin1 As String,  _
                    ByVal Desc_Grafico_Lin2 As String,  _
                    ByVal Desc_Grafico_Lin3 As String,  _
                    ByVal Nivel_Impresion As Decimal,  _
                    ByVal Tipo_Agrupacion_General As Decimal,  _
                    ByVal Color_Fondo As Integer,  _
                    ByVal Color_Letra As Integer) As Tpv_DepartamentosAsociadosPerfilRow
            Dim rowTpv_DepartamentosAsociadosPerfilRow As Tpv_DepartamentosAsociadosPerfilRow = CType(Me.NewRow,Tpv_DepartamentosAsociadosPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Nothing, Linea, Posicion, Departamento, SubDepartamento, Descripcion, Descripcion_Abreviada, Ruta_Grafico, Desc_Grafico_Lin1, Desc_Grafico_Lin2, Desc_Grafico_Lin3, Nivel_Impresion, Tipo_Agrupacion_General, Color_Fondo, Color_Letra}
            If (Not (parentDepartamentos_PerfilesRowByDepartamentosAsociados) Is Nothing) Then
                columnValuesArray(1) = parentDepartamentos_PerfilesRowByDepartamentosAsociados(1)
            End If
            rowTpv_DepartamentosAsociadosPerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTpv_DepartamentosAsociadosPerfilRow)
            Return rowTpv_DepartamentosAsociadosPerfilRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByLineaDeparLinea(ByVal LineaDepar As Decimal, ByVal Linea As Decimal) As Tpv_DepartamentosAsociadosPerfilRow
            Return CType(Me.Rows.Find(New Object() {LineaDepar, Linea}),Tpv_DepartamentosAsociadosPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tpv_DepartamentosAsociadosPerfilDataTable = CType(MyBase.Clone,Tpv_DepartamentosAsociadosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tpv_DepartamentosAsociadosPerfilDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnLineaDepar = MyBase.Columns("LineaDepar")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPosicion = MyBase.Columns("Posicion")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnSubDepartamento = MyBase.Columns("SubDepartamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Abreviada = MyBase.Columns("Descripcion_Abreviada")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnDesc_Grafico_Lin1 = MyBase.Columns("Desc_Grafico_Lin1")
            Me.columnDesc_Grafico_Lin2 = MyBase.Columns("Desc_Grafico_Lin2")
            Me.columnDesc_Grafico_Lin3 = MyBase.Columns("Desc_Grafico_Lin3")
            Me.columnNivel_Impresion = MyBase.Columns("Nivel_Impresion")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnColor_Fondo = MyBase.Columns("Color_Fondo")
            Me.columnColor_Letra = MyBase.Columns("Color_Letra")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnLineaDepar = New Global.System.Data.DataColumn("LineaDepar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaDepar)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnSubDepartamento = New Global.System.Data.DataColumn("SubDepartamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubDepartamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Abreviada = New Global.System.Data.DataColumn("Descripcion_Abreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Abreviada)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnDesc_Grafico_Lin1 = New Global.System.Data.DataColumn("Desc_Grafico_Lin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin1)
            Me.columnDesc_Grafico_Lin2 = New Global.System.Data.DataColumn("Desc_Grafico_Lin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin2)
            Me.columnDesc_Grafico_Lin3 = New Global.System.Data.DataColumn("Desc_Grafico_Lin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Grafico_Lin3)
            Me.columnNivel_Impresion = New Global.System.Data.DataColumn("Nivel_Impresion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel_Impresion)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            Me.columnColor_Fondo = New Global.System.Data.DataColumn("Color_Fondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Fondo)
            Me.columnColor_Letra = New Global.System.Data.DataColumn("Color_Letra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor_Letra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLineaDepar, Me.columnLinea}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnLineaDepar.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnPosicion.AllowDBNull = false
            Me.columnDepartamento.AllowDBNull = false
            Me.columnSubDepartamento.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnDescripcion_Abreviada.AllowDBNull = false
            Me.columnDescripcion_Abreviada.MaxLength = 10
            Me.columnRuta_Grafico.AllowDBNull = false
            Me.columnRuta_Grafico.MaxLength = 100
            Me.columnDesc_Grafico_Lin1.AllowDBNull = false
            Me.columnDesc_Grafico_Lin1.MaxLength = 7
            Me.columnDesc_Grafico_Lin2.AllowDBNull = false
            Me.columnDesc_Grafico_Lin2.MaxLength = 7
            Me.columnDesc_Grafico_Lin3.AllowDBNull = false
            Me.columnDesc_Grafico_Lin3.MaxLength = 7
            Me.columnNivel_Impresion.AllowDBNull = false
            Me.columnTipo_Agrupacion_General.AllowDBNull = false
            Me.columnColor_Fondo.AllowDBNull = false
            Me.columnColor_Letra.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTpv_DepartamentosAsociadosPerfilRow() As Tpv_DepartamentosAsociadosPerfilRow
            Return CType(Me.NewRow,Tpv_DepartamentosAsociadosPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_DepartamentosAsociadosPerfilRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_DepartamentosAsociadosPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tpv_DepartamentosAsociadosPerfilRowChangedEvent) Is Nothing) Then
                RaiseEvent Tpv_DepartamentosAsociadosPerfilRowChanged(Me, New Tpv_DepartamentosAsociadosPerfilRowChangeEvent(CType(e.Row,Tpv_DepartamentosAsociadosPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tpv_DepartamentosAsociadosPerfilRowChangingEvent) Is Nothing) Then
                RaiseEvent Tpv_DepartamentosAsociadosPerfilRowChanging(Me, New Tpv_DepartamentosAsociadosPerfilRowChangeEvent(CType(e.Row,Tpv_DepartamentosAsociadosPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tpv_DepartamentosAsociadosPerfilRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tpv_DepartamentosAsociadosPerfilRowDeleted(Me, New Tpv_DepartamentosAsociadosPerfilRowChangeEvent(CType(e.Row,Tpv_DepartamentosAsociadosPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tpv_DepartamentosAsociadosPerfilRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tpv_DepartamentosAsociadosPerfilRowDeleting(Me, New Tpv_DepartamentosAsociadosPerfilRowChangeEvent(CType(e.Row,Tpv_DepartamentosAsociadosPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTpv_DepartamentosAsociadosPerfilRow(ByVal row As Tpv_DepartamentosAsociadosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPerfilesTpv = New DsPerfilesTpv()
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
            attribute2.FixedValue = "Tpv_DepartamentosAsociadosPerfilDataTable"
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
