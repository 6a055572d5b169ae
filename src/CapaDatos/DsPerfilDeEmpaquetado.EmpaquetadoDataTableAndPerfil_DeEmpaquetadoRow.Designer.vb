Partial Public Class DsPerfilDeEmpaquetado
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmpaquetadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmpaquetadoRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event EmpaquetadoRowDeleted As EmpaquetadoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddEmpaquetadoRow(ByVal row As EmpaquetadoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddEmpaquetadoRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Caducidad As String,  _
                    ByVal Fecha_Consumo_Pref As Date,  _
                    ByVal Consumo_Pref As String,  _
                    ByVal Fecha_Envasado As Date,  _
                    ByVal Fecha_Produccion As Date,  _
                    ByVal Lugar_Despiece As String,  _
                    ByVal Ruta As String,  _
                    ByVal Lote As String,  _
                    ByVal Respuesta1 As String,  _
                    ByVal Respuesta2 As String,  _
                    ByVal Respuesta3 As String,  _
                    ByVal Respuesta4 As String,  _
                    ByVal Respuesta5 As String,  _
                    ByVal Pregunta1 As String,  _
                    ByVal Pregunta2 As String,  _
                    ByVal Pregunta3 As String,  _
                    ByVal Pregunta4 As String,  _
                    ByVal Pregunta5 As String,  _
                    ByVal Codigo_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Precio_Kilo As Decimal,  _
                    ByVal Peso As Decimal,  _
                    ByVal Precio_Total As Decimal,  _
                    ByVal CadenaEti As String,  _
                    ByVal CadenaEti2 As String,  _
                    ByVal CadenaEti3 As String,  _
                    ByVal CadenaEti4 As String,  _
                    ByVal CadenaEti5 As String,  _
                    ByVal CadenaEti6 As String,  _
                    ByVal TipoEnvase As String,  _
                    ByVal PropUdSup As Decimal,  _
                    ByVal PrecioUdSup As Decimal,  _
                    ByVal Num_Transaccion As String,  _
                    ByVal Tara As Decimal,  _
                    ByVal Codigo_Barras As String,  _
                    ByVal NumeroEtiquetas As Integer) As EmpaquetadoRow
            Dim rowEmpaquetadoRow As EmpaquetadoRow = CType(Me.NewRow,EmpaquetadoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_Despiece, Ruta, Lote, Respuesta1, Respuesta2, Respuesta3, Respuesta4, Respuesta5, Pregunta1, Pregunta2, Pregunta3, Pregunta4, Pregunta5, Codigo_Articulo, Descripcion_Articulo, Precio_Kilo, Peso, Precio_Total, CadenaEti, CadenaEti2, CadenaEti3, CadenaEti4, CadenaEti5, CadenaEti6, TipoEnvase, PropUdSup, PrecioUdSup, Num_Transaccion, Tara, Codigo_Barras, NumeroEtiquetas}
            rowEmpaquetadoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmpaquetadoRow)
            Return rowEmpaquetadoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmpaquetadoDataTable = CType(MyBase.Clone,EmpaquetadoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmpaquetadoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnFecha_Consumo_Pref = MyBase.Columns("Fecha_Consumo_Pref")
            Me.columnConsumo_Pref = MyBase.Columns("Consumo_Pref")
            Me.columnFecha_Envasado = MyBase.Columns("Fecha_Envasado")
            Me.columnFecha_Produccion = MyBase.Columns("Fecha_Produccion")
            Me.columnLugar_Despiece = MyBase.Columns("Lugar_Despiece")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnRespuesta1 = MyBase.Columns("Respuesta1")
            Me.columnRespuesta2 = MyBase.Columns("Respuesta2")
            Me.columnRespuesta3 = MyBase.Columns("Respuesta3")
            Me.columnRespuesta4 = MyBase.Columns("Respuesta4")
            Me.columnRespuesta5 = MyBase.Columns("Respuesta5")
            Me.columnPregunta1 = MyBase.Columns("Pregunta1")
            Me.columnPregunta2 = MyBase.Columns("Pregunta2")
            Me.columnPregunta3 = MyBase.Columns("Pregunta3")
            Me.columnPregunta4 = MyBase.Columns("Pregunta4")
            Me.columnPregunta5 = MyBase.Columns("Pregunta5")
            Me.columnCodigo_Articulo = MyBase.Columns("Codigo_Articulo")
            Me.columnDescripcion_Articulo = MyBase.Columns("Descripcion_Articulo")
            Me.columnPrecio_Kilo = MyBase.Columns("Precio_Kilo")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnPrecio_Total = MyBase.Columns("Precio_Total")
            Me.columnCadenaEti = MyBase.Columns("CadenaEti")
            Me.columnCadenaEti2 = MyBase.Columns("CadenaEti2")
            Me.columnCadenaEti3 = MyBase.Columns("CadenaEti3")
            Me.columnCadenaEti4 = MyBase.Columns("CadenaEti4")
            Me.columnCadenaEti5 = MyBase.Columns("CadenaEti5")
            Me.columnCadenaEti6 = MyBase.Columns("CadenaEti6")
            Me.columnTipoEnvase = MyBase.Columns("TipoEnvase")
            Me.columnPropUdSup = MyBase.Columns("PropUdSup")
            Me.columnPrecioUdSup = MyBase.Columns("PrecioUdSup")
            Me.columnNum_Transaccion = MyBase.Columns("Num_Transaccion")
            Me.columnTara = MyBase.Columns("Tara")
            Me.columnCodigo_Barras = MyBase.Columns("Codigo_Barras")
            Me.columnNumeroEtiquetas = MyBase.Columns("NumeroEtiquetas")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha_Caducidad = New Global.System.Data.DataColumn("Fecha_Caducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Caducidad)
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaducidad)
            Me.columnFecha_Consumo_Pref = New Global.System.Data.DataColumn("Fecha_Consumo_Pref", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Consumo_Pref)
            Me.columnConsumo_Pref = New Global.System.Data.DataColumn("Consumo_Pref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumo_Pref)
            Me.columnFecha_Envasado = New Global.System.Data.DataColumn("Fecha_Envasado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Envasado)
            Me.columnFecha_Produccion = New Global.System.Data.DataColumn("Fecha_Produccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Produccion)
            Me.columnLugar_Despiece = New Global.System.Data.DataColumn("Lugar_Despiece", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugar_Despiece)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnRespuesta1 = New Global.System.Data.DataColumn("Respuesta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta1)
            Me.columnRespuesta2 = New Global.System.Data.DataColumn("Respuesta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta2)
            Me.columnRespuesta3 = New Global.System.Data.DataColumn("Respuesta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta3)
            Me.columnRespuesta4 = New Global.System.Data.DataColumn("Respuesta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta4)
            Me.columnRespuesta5 = New Global.System.Data.DataColumn("Respuesta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta5)
            Me.columnPregunta1 = New Global.System.Data.DataColumn("Pregunta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta1)
            Me.columnPregunta2 = New Global.System.Data.DataColumn("Pregunta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta2)
            Me.columnPregunta3 = New Global.System.Data.DataColumn("Pregunta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta3)
            Me.columnPregunta4 = New Global.System.Data.DataColumn("Pregunta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta4)
            Me.columnPregunta5 = New Global.System.Data.DataColumn("Pregunta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta5)
            Me.columnCodigo_Articulo = New Global.System.Data.DataColumn("Codigo_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Articulo)
            Me.columnDescripcion_Articulo = New Global.System.Data.DataColumn("Descripcion_Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Articulo)
            Me.columnPrecio_Kilo = New Global.System.Data.DataColumn("Precio_Kilo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Kilo)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnPrecio_Total = New Global.System.Data.DataColumn("Precio_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Total)
            Me.columnCadenaEti = New Global.System.Data.DataColumn("CadenaEti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti)
            Me.columnCadenaEti2 = New Global.System.Data.DataColumn("CadenaEti2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti2)
            Me.columnCadenaEti3 = New Global.System.Data.DataColumn("CadenaEti3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti3)
            Me.columnCadenaEti4 = New Global.System.Data.DataColumn("CadenaEti4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti4)
            Me.columnCadenaEti5 = New Global.System.Data.DataColumn("CadenaEti5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti5)
            Me.columnCadenaEti6 = New Global.System.Data.DataColumn("CadenaEti6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEti6)
            Me.columnTipoEnvase = New Global.System.Data.DataColumn("TipoEnvase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEnvase)
            Me.columnPropUdSup = New Global.System.Data.DataColumn("PropUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropUdSup)
            Me.columnPrecioUdSup = New Global.System.Data.DataColumn("PrecioUdSup", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioUdSup)
            Me.columnNum_Transaccion = New Global.System.Data.DataColumn("Num_Transaccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transaccion)
            Me.columnTara = New Global.System.Data.DataColumn("Tara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara)
            Me.columnCodigo_Barras = New Global.System.Data.DataColumn("Codigo_Barras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Barras)
            Me.columnNumeroEtiquetas = New Global.System.Data.DataColumn("NumeroEtiquetas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroEtiquetas)
            Me.columnCodigo.AllowDBNull = false
            Me.columnCaducidad.MaxLength = 20
            Me.columnConsumo_Pref.MaxLength = 20
            Me.columnFecha_Envasado.Caption = "Column1"
            Me.columnFecha_Produccion.Caption = "Column2"
            Me.columnLugar_Despiece.Caption = "Column3"
            Me.columnLugar_Despiece.MaxLength = 80
            Me.columnRuta.Caption = "Column4"
            Me.columnRuta.MaxLength = 80
            Me.columnLote.Caption = "Column5"
            Me.columnLote.MaxLength = 25
            Me.columnRespuesta1.Caption = "Column1"
            Me.columnRespuesta1.MaxLength = 80
            Me.columnRespuesta2.Caption = "Column2"
            Me.columnRespuesta2.MaxLength = 80
            Me.columnRespuesta3.Caption = "Column3"
            Me.columnRespuesta3.MaxLength = 80
            Me.columnRespuesta4.Caption = "Column4"
            Me.columnRespuesta4.MaxLength = 80
            Me.columnRespuesta5.Caption = "Column1"
            Me.columnRespuesta5.MaxLength = 80
            Me.columnPregunta1.Caption = "Column1"
            Me.columnPregunta1.MaxLength = 80
            Me.columnPregunta2.Caption = "Column2"
            Me.columnPregunta2.MaxLength = 80
            Me.columnPregunta3.Caption = "Column3"
            Me.columnPregunta3.MaxLength = 80
            Me.columnPregunta4.Caption = "Column4"
            Me.columnPregunta4.MaxLength = 80
            Me.columnPregunta5.Caption = "Column1"
            Me.columnPregunta5.MaxLength = 80
            Me.columnNum_Transaccion.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewEmpaquetadoRow() As EmpaquetadoRow
            Return CType(Me.NewRow,EmpaquetadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmpaquetadoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmpaquetadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmpaquetadoRowChangedEvent) Is Nothing) Then
                RaiseEvent EmpaquetadoRowChanged(Me, New EmpaquetadoRowChangeEvent(CType(e.Row,EmpaquetadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmpaquetadoRowChangingEvent) Is Nothing) Then
                RaiseEvent EmpaquetadoRowChanging(Me, New EmpaquetadoRowChangeEvent(CType(e.Row,EmpaquetadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmpaquetadoRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmpaquetadoRowDeleted(Me, New EmpaquetadoRowChangeEvent(CType(e.Row,EmpaquetadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmpaquetadoRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmpaquetadoRowDeleting(Me, New EmpaquetadoRowChangeEvent(CType(e.Row,EmpaquetadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveEmpaquetadoRow(ByVal row As EmpaquetadoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsPerfilDeEmpaquetado = New DsPerfilDeEmpaquetado()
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
            attribute2.FixedValue = "EmpaquetadoDataTable"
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
    Partial Public Class Perfil_DeEmpaquetadoRow
        Inherits Global.System.Data.DataRow
        
        Private tablePerfil_DeEmpaquetado As Perfil_DeEmpaquetadoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_DeEmpaquetado = CType(Me.Table,Perfil_DeEmpaquetadoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Perfil() As Decimal
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.PerfilColumn),Decimal)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.PerfilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Caducidad() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.Fecha_CaducidadColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Fecha_CaducidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Caducidad() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.CaducidadColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.CaducidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Consumo_Pref() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.Fecha_Consumo_PrefColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Fecha_Consumo_PrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Consumo_Pref() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.Consumo_PrefColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Consumo_PrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Envasado() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.Fecha_EnvasadoColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Fecha_EnvasadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fecha_Produccion() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.Fecha_ProduccionColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Fecha_ProduccionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Lugar_Despiece() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.Lugar_DespieceColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.Lugar_DespieceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ruta() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.RutaColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.RutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Lote() As Boolean
            Get
                Return CType(Me(Me.tablePerfil_DeEmpaquetado.LoteColumn),Boolean)
            End Get
            Set
                Me(Me.tablePerfil_DeEmpaquetado.LoteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
