Option Strict Off
Option Explicit On

Partial Public Class DsArticulosJalsavelnda
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VistaJalsavelndaArticulosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaArticulosPerfilRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnCod_Articulo As Global.System.Data.DataColumn
        
        Private columnPosicion_Pantalla As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnCod_Depto_Venta As Global.System.Data.DataColumn
        
        Private columnPVP1 As Global.System.Data.DataColumn
        
        Private columnPVP2 As Global.System.Data.DataColumn
        
        Private columnPVP3 As Global.System.Data.DataColumn
        
        Private columnPVP4 As Global.System.Data.DataColumn
        
        Private columnPVP5 As Global.System.Data.DataColumn
        
        Private columnCodigoAsocPerfilSuplementos As Global.System.Data.DataColumn
        
        Private columnCod_Perfil_Comentario As Global.System.Data.DataColumn
        
        Private columnTieneAlergenos As Global.System.Data.DataColumn
        
        Private columnDto1 As Global.System.Data.DataColumn
        
        Private columnDto2 As Global.System.Data.DataColumn
        
        Private columnDto3 As Global.System.Data.DataColumn
        
        Private columnDto4 As Global.System.Data.DataColumn
        
        Private columnDto5 As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnCodigoAsocMenu As Global.System.Data.DataColumn
        
        Private columnDescripcion_Ampliada As Global.System.Data.DataColumn
        
        Private columnTieneProporciones As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Proporciones As Global.System.Data.DataColumn
        
        Private columnDescripcion_Adicional As Global.System.Data.DataColumn
        
        Private columnPerfilComentarios_SyleNex As Global.System.Data.DataColumn
        
        Private columnRutaGrafico_SyleNex As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaJalsavelndaArticulosPerfilRowChanged As VistaJalsavelndaArticulosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaJalsavelndaArticulosPerfilRowDeleting As VistaJalsavelndaArticulosPerfilRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VistaJalsavelndaArticulosPerfilRowDeleted As VistaJalsavelndaArticulosPerfilRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddVistaJalsavelndaArticulosPerfilRow(ByVal row As VistaJalsavelndaArticulosPerfilRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddVistaJalsavelndaArticulosPerfilRow( _
                    ByVal Perfil As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Posicion_Pantalla As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Cod_Depto_Venta As Decimal,  _
                    ByVal PVP1 As Decimal,  _
                    ByVal PVP2 As Decimal,  _
                    ByVal PVP3 As Decimal,  _
                    ByVal PVP4 As Decimal,  _
                    ByVal PVP5 As Decimal,  _
                    ByVal CodigoAsocPerfilSuplementos As Decimal,  _
                    ByVal Cod_Perfil_Comentario As Decimal,  _
                    ByVal TieneAlergenos As Boolean,  _
                    ByVal Dto1 As Decimal,  _
                    ByVal Dto2 As Decimal,  _
                    ByVal Dto3 As Decimal,  _
                    ByVal Dto4 As Decimal,  _
                    ByVal Dto5 As Decimal,  _
                    ByVal Ruta_Grafico As String,  _
                    ByVal CodigoAsocMenu As Decimal,  _
                    ByVal Descripcion_Ampliada As String,  _
                    ByVal TieneProporciones As Boolean,  _
                    ByVal AplicarDtosDelArticuloEn_Proporciones As Boolean,  _
                    ByVal Descripcion_Adicional As String,  _
                    ByVal PerfilComentarios_SyleNex As Decimal,  _
                    ByVal RutaGrafico_SyleNex As String) As VistaJalsavelndaArticulosPerfilRow
            Dim rowVistaJalsavelndaArticulosPerfilRow As VistaJalsavelndaArticulosPerfilRow = CType(Me.NewRow,VistaJalsavelndaArticulosPerfilRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Cod_Articulo, Posicion_Pantalla, Descripcion, Cod_Depto_Venta, PVP1, PVP2, PVP3, PVP4, PVP5, CodigoAsocPerfilSuplementos, Cod_Perfil_Comentario, TieneAlergenos, Dto1, Dto2, Dto3, Dto4, Dto5, Ruta_Grafico, CodigoAsocMenu, Descripcion_Ampliada, TieneProporciones, AplicarDtosDelArticuloEn_Proporciones, Descripcion_Adicional, PerfilComentarios_SyleNex, RutaGrafico_SyleNex}
            rowVistaJalsavelndaArticulosPerfilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaJalsavelndaArticulosPerfilRow)
            Return rowVistaJalsavelndaArticulosPerfilRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByPerfilCod_Articulo(ByVal Perfil As Decimal, ByVal Cod_Articulo As Decimal) As VistaJalsavelndaArticulosPerfilRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Cod_Articulo}),VistaJalsavelndaArticulosPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaJalsavelndaArticulosPerfilDataTable = CType(MyBase.Clone,VistaJalsavelndaArticulosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaJalsavelndaArticulosPerfilDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnPosicion_Pantalla = MyBase.Columns("Posicion_Pantalla")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnCodigoAsocPerfilSuplementos = MyBase.Columns("CodigoAsocPerfilSuplementos")
            Me.columnCod_Perfil_Comentario = MyBase.Columns("Cod_Perfil_Comentario")
            Me.columnTieneAlergenos = MyBase.Columns("TieneAlergenos")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnDto3 = MyBase.Columns("Dto3")
            Me.columnDto4 = MyBase.Columns("Dto4")
            Me.columnDto5 = MyBase.Columns("Dto5")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnCodigoAsocMenu = MyBase.Columns("CodigoAsocMenu")
            Me.columnDescripcion_Ampliada = MyBase.Columns("Descripcion_Ampliada")
            Me.columnTieneProporciones = MyBase.Columns("TieneProporciones")
            Me.columnAplicarDtosDelArticuloEn_Proporciones = MyBase.Columns("AplicarDtosDelArticuloEn_Proporciones")
            Me.columnDescripcion_Adicional = MyBase.Columns("Descripcion_Adicional")
            Me.columnPerfilComentarios_SyleNex = MyBase.Columns("PerfilComentarios_SyleNex")
            Me.columnRutaGrafico_SyleNex = MyBase.Columns("RutaGrafico_SyleNex")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnPosicion_Pantalla = New Global.System.Data.DataColumn("Posicion_Pantalla", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion_Pantalla)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnCodigoAsocPerfilSuplementos = New Global.System.Data.DataColumn("CodigoAsocPerfilSuplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocPerfilSuplementos)
            Me.columnCod_Perfil_Comentario = New Global.System.Data.DataColumn("Cod_Perfil_Comentario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Perfil_Comentario)
            Me.columnTieneAlergenos = New Global.System.Data.DataColumn("TieneAlergenos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneAlergenos)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnDto3 = New Global.System.Data.DataColumn("Dto3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto3)
            Me.columnDto4 = New Global.System.Data.DataColumn("Dto4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto4)
            Me.columnDto5 = New Global.System.Data.DataColumn("Dto5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto5)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnCodigoAsocMenu = New Global.System.Data.DataColumn("CodigoAsocMenu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoAsocMenu)
            Me.columnDescripcion_Ampliada = New Global.System.Data.DataColumn("Descripcion_Ampliada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ampliada)
            Me.columnTieneProporciones = New Global.System.Data.DataColumn("TieneProporciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTieneProporciones)
            Me.columnAplicarDtosDelArticuloEn_Proporciones = New Global.System.Data.DataColumn("AplicarDtosDelArticuloEn_Proporciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtosDelArticuloEn_Proporciones)
            Me.columnDescripcion_Adicional = New Global.System.Data.DataColumn("Descripcion_Adicional", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Adicional)
            Me.columnPerfilComentarios_SyleNex = New Global.System.Data.DataColumn("PerfilComentarios_SyleNex", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilComentarios_SyleNex)
            Me.columnRutaGrafico_SyleNex = New Global.System.Data.DataColumn("RutaGrafico_SyleNex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaGrafico_SyleNex)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnCod_Articulo}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnCod_Articulo.AllowDBNull = false
            Me.columnPosicion_Pantalla.AllowDBNull = false
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnCod_Depto_Venta.AllowDBNull = false
            Me.columnPVP1.AllowDBNull = false
            Me.columnPVP2.AllowDBNull = false
            Me.columnPVP3.AllowDBNull = false
            Me.columnPVP4.AllowDBNull = false
            Me.columnPVP5.AllowDBNull = false
            Me.columnCodigoAsocPerfilSuplementos.AllowDBNull = false
            Me.columnCod_Perfil_Comentario.AllowDBNull = false
            Me.columnTieneAlergenos.AllowDBNull = false
            Me.columnDto1.AllowDBNull = false
            Me.columnDto2.AllowDBNull = false
            Me.columnDto3.AllowDBNull = false
            Me.columnDto4.AllowDBNull = false
            Me.columnDto5.AllowDBNull = false
            Me.columnRuta_Grafico.AllowDBNull = false
            Me.columnRuta_Grafico.MaxLength = 100
            Me.columnCodigoAsocMenu.AllowDBNull = false
            Me.columnDescripcion_Ampliada.AllowDBNull = false
            Me.columnDescripcion_Ampliada.MaxLength = 8000
            Me.columnTieneProporciones.ReadOnly = true
            Me.columnAplicarDtosDelArticuloEn_Proporciones.AllowDBNull = false
            Me.columnDescripcion_Adicional.AllowDBNull = false
            Me.columnDescripcion_Adicional.MaxLength = 8000
            Me.columnPerfilComentarios_SyleNex.AllowDBNull = false
            Me.columnRutaGrafico_SyleNex.AllowDBNull = false
            Me.columnRutaGrafico_SyleNex.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewVistaJalsavelndaArticulosPerfilRow() As VistaJalsavelndaArticulosPerfilRow
            Return CType(Me.NewRow,VistaJalsavelndaArticulosPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaJalsavelndaArticulosPerfilRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaJalsavelndaArticulosPerfilRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VistaJalsavelndaArticulosPerfilRowChangedEvent) Is Nothing) Then
                RaiseEvent VistaJalsavelndaArticulosPerfilRowChanged(Me, New VistaJalsavelndaArticulosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaArticulosPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VistaJalsavelndaArticulosPerfilRowChangingEvent) Is Nothing) Then
                RaiseEvent VistaJalsavelndaArticulosPerfilRowChanging(Me, New VistaJalsavelndaArticulosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaArticulosPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VistaJalsavelndaArticulosPerfilRowDeletedEvent) Is Nothing) Then
                RaiseEvent VistaJalsavelndaArticulosPerfilRowDeleted(Me, New VistaJalsavelndaArticulosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaArticulosPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VistaJalsavelndaArticulosPerfilRowDeletingEvent) Is Nothing) Then
                RaiseEvent VistaJalsavelndaArticulosPerfilRowDeleting(Me, New VistaJalsavelndaArticulosPerfilRowChangeEvent(CType(e.Row,VistaJalsavelndaArticulosPerfilRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveVistaJalsavelndaArticulosPerfilRow(ByVal row As VistaJalsavelndaArticulosPerfilRow)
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
            attribute2.FixedValue = "VistaJalsavelndaArticulosPerfilDataTable"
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
    Partial Public Class VistaJalsavelndaDepartamentosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaJalsavelndaDepartamentosPerfilRow)
        
        Private columnPerfil As Global.System.Data.DataColumn
        
        Private columnPosicion As Global.System.Data.DataColumn
        
        Private columnCod_Departamento As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnCon_Subdepartamentos As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaJalsavelndaDepartamentosPerfil"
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
        
    End Class
    
End Class
