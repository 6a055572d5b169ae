Option Strict Off
Option Explicit On

Partial Public Class DsPerfilDeEmpaquetado
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Perfil_DeEmpaquetadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfil_DeEmpaquetadoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EAN_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEAN_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UsarImporteUnitarioEnTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsarImporteUnitarioEnTotal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Perfil_DeEmpaquetadoRow
            Get
                Return CType(Me.Rows(index),Perfil_DeEmpaquetadoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Perfil_DeEmpaquetadoRowChanging As Perfil_DeEmpaquetadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Perfil_DeEmpaquetadoRowChanged As Perfil_DeEmpaquetadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Perfil_DeEmpaquetadoRowDeleting As Perfil_DeEmpaquetadoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Perfil_DeEmpaquetadoRowDeleted As Perfil_DeEmpaquetadoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPerfil_DeEmpaquetadoRow(ByVal row As Perfil_DeEmpaquetadoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPerfil_DeEmpaquetadoRow( _
                    ByVal Perfil As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Fecha_Caducidad As Boolean,  _
                    ByVal Caducidad As Boolean,  _
                    ByVal Fecha_Consumo_Pref As Boolean,  _
                    ByVal Consumo_Pref As Boolean,  _
                    ByVal Fecha_Envasado As Boolean,  _
                    ByVal Fecha_Produccion As Boolean,  _
                    ByVal Lugar_Despiece As Boolean,  _
                    ByVal Ruta As Boolean,  _
                    ByVal Lote As Boolean,  _
                    ByVal Pregunta1 As Boolean,  _
                    ByVal Descripcion_Pregunta1 As String,  _
                    ByVal Pregunta2 As Boolean,  _
                    ByVal Descripcion_Pregunta2 As String,  _
                    ByVal Pregunta3 As Boolean,  _
                    ByVal Descripcion_Pregunta3 As String,  _
                    ByVal Pregunta4 As Boolean,  _
                    ByVal Descripcion_Pregunta4 As String,  _
                    ByVal Pregunta5 As Boolean,  _
                    ByVal Descripcion_Pregunta5 As String,  _
                    ByVal Diseno_Etiquetas As String,  _
                    ByVal TipoPrecio As Decimal,  _
                    ByVal Digito_Inicial_Activacion As Decimal,  _
                    ByVal Digito_Final_Activacion As Decimal,  _
                    ByVal Cadena_Activacion As String,  _
                    ByVal Digito_Inicial_Unidades As Decimal,  _
                    ByVal Digito_Final_Unidades As Decimal,  _
                    ByVal Digito_Inicial_Articulo As Decimal,  _
                    ByVal Digito_Final_Articulos As Decimal,  _
                    ByVal Digito_Inicial_Importe As Decimal,  _
                    ByVal Digito_Final_Importe As Decimal,  _
                    ByVal Impresora As Decimal,  _
                    ByVal EAN_13 As Boolean,  _
                    ByVal UsarImporteUnitarioEnTotal As Boolean) As Perfil_DeEmpaquetadoRow
            Dim rowPerfil_DeEmpaquetadoRow As Perfil_DeEmpaquetadoRow = CType(Me.NewRow,Perfil_DeEmpaquetadoRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Descripcion, Fecha_Caducidad, Caducidad, Fecha_Consumo_Pref, Consumo_Pref, Fecha_Envasado, Fecha_Produccion, Lugar_Despiece, Ruta, Lote, Pregunta1, Descripcion_Pregunta1, Pregunta2, Descripcion_Pregunta2, Pregunta3, Descripcion_Pregunta3, Pregunta4, Descripcion_Pregunta4, Pregunta5, Descripcion_Pregunta5, Diseno_Etiquetas, TipoPrecio, Digito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Digito_Inicial_Importe, Digito_Final_Importe, Impresora, EAN_13, UsarImporteUnitarioEnTotal}
            rowPerfil_DeEmpaquetadoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfil_DeEmpaquetadoRow)
            Return rowPerfil_DeEmpaquetadoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByPerfil(ByVal Perfil As Decimal) As Perfil_DeEmpaquetadoRow
            Return CType(Me.Rows.Find(New Object() {Perfil}),Perfil_DeEmpaquetadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfil_DeEmpaquetadoDataTable = CType(MyBase.Clone,Perfil_DeEmpaquetadoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfil_DeEmpaquetadoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnFecha_Consumo_Pref = MyBase.Columns("Fecha_Consumo_Pref")
            Me.columnConsumo_Pref = MyBase.Columns("Consumo_Pref")
            Me.columnFecha_Envasado = MyBase.Columns("Fecha_Envasado")
            Me.columnFecha_Produccion = MyBase.Columns("Fecha_Produccion")
            Me.columnLugar_Despiece = MyBase.Columns("Lugar_Despiece")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnPregunta1 = MyBase.Columns("Pregunta1")
            Me.columnDescripcion_Pregunta1 = MyBase.Columns("Descripcion_Pregunta1")
            Me.columnPregunta2 = MyBase.Columns("Pregunta2")
            Me.columnDescripcion_Pregunta2 = MyBase.Columns("Descripcion_Pregunta2")
            Me.columnPregunta3 = MyBase.Columns("Pregunta3")
            Me.columnDescripcion_Pregunta3 = MyBase.Columns("Descripcion_Pregunta3")
            Me.columnPregunta4 = MyBase.Columns("Pregunta4")
            Me.columnDescripcion_Pregunta4 = MyBase.Columns("Descripcion_Pregunta4")
            Me.columnPregunta5 = MyBase.Columns("Pregunta5")
            Me.columnDescripcion_Pregunta5 = MyBase.Columns("Descripcion_Pregunta5")
            Me.columnDiseno_Etiquetas = MyBase.Columns("Diseno_Etiquetas")
            Me.columnTipoPrecio = MyBase.Columns("TipoPrecio")
            Me.columnDigito_Inicial_Activacion = MyBase.Columns("Digito_Inicial_Activacion")
            Me.columnDigito_Final_Activacion = MyBase.Columns("Digito_Final_Activacion")
            Me.columnCadena_Activacion = MyBase.Columns("Cadena_Activacion")
            Me.columnDigito_Inicial_Unidades = MyBase.Columns("Digito_Inicial_Unidades")
            Me.columnDigito_Final_Unidades = MyBase.Columns("Digito_Final_Unidades")
            Me.columnDigito_Inicial_Articulo = MyBase.Columns("Digito_Inicial_Articulo")
            Me.columnDigito_Final_Articulos = MyBase.Columns("Digito_Final_Articulos")
            Me.columnDigito_Inicial_Importe = MyBase.Columns("Digito_Inicial_Importe")
            Me.columnDigito_Final_Importe = MyBase.Columns("Digito_Final_Importe")
            Me.columnImpresora = MyBase.Columns("Impresora")
            Me.columnEAN_13 = MyBase.Columns("EAN_13")
            Me.columnUsarImporteUnitarioEnTotal = MyBase.Columns("UsarImporteUnitarioEnTotal")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha_Caducidad = New Global.System.Data.DataColumn("Fecha_Caducidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Caducidad)
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaducidad)
            Me.columnFecha_Consumo_Pref = New Global.System.Data.DataColumn("Fecha_Consumo_Pref", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Consumo_Pref)
            Me.columnConsumo_Pref = New Global.System.Data.DataColumn("Consumo_Pref", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumo_Pref)
            Me.columnFecha_Envasado = New Global.System.Data.DataColumn("Fecha_Envasado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Envasado)
            Me.columnFecha_Produccion = New Global.System.Data.DataColumn("Fecha_Produccion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Produccion)
            Me.columnLugar_Despiece = New Global.System.Data.DataColumn("Lugar_Despiece", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugar_Despiece)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnPregunta1 = New Global.System.Data.DataColumn("Pregunta1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta1)
            Me.columnDescripcion_Pregunta1 = New Global.System.Data.DataColumn("Descripcion_Pregunta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta1)
            Me.columnPregunta2 = New Global.System.Data.DataColumn("Pregunta2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta2)
            Me.columnDescripcion_Pregunta2 = New Global.System.Data.DataColumn("Descripcion_Pregunta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta2)
            Me.columnPregunta3 = New Global.System.Data.DataColumn("Pregunta3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta3)
            Me.columnDescripcion_Pregunta3 = New Global.System.Data.DataColumn("Descripcion_Pregunta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta3)
            Me.columnPregunta4 = New Global.System.Data.DataColumn("Pregunta4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta4)
            Me.columnDescripcion_Pregunta4 = New Global.System.Data.DataColumn("Descripcion_Pregunta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta4)
            Me.columnPregunta5 = New Global.System.Data.DataColumn("Pregunta5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta5)
            Me.columnDescripcion_Pregunta5 = New Global.System.Data.DataColumn("Descripcion_Pregunta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Pregunta5)
            Me.columnDiseno_Etiquetas = New Global.System.Data.DataColumn("Diseno_Etiquetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Etiquetas)
            Me.columnTipoPrecio = New Global.System.Data.DataColumn("TipoPrecio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrecio)
            Me.columnDigito_Inicial_Activacion = New Global.System.Data.DataColumn("Digito_Inicial_Activacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Activacion)
            Me.columnDigito_Final_Activacion = New Global.System.Data.DataColumn("Digito_Final_Activacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Activacion)
            Me.columnCadena_Activacion = New Global.System.Data.DataColumn("Cadena_Activacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena_Activacion)
            Me.columnDigito_Inicial_Unidades = New Global.System.Data.DataColumn("Digito_Inicial_Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Unidades)
            Me.columnDigito_Final_Unidades = New Global.System.Data.DataColumn("Digito_Final_Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Unidades)
            Me.columnDigito_Inicial_Articulo = New Global.System.Data.DataColumn("Digito_Inicial_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Articulo)
            Me.columnDigito_Final_Articulos = New Global.System.Data.DataColumn("Digito_Final_Articulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Articulos)
            Me.columnDigito_Inicial_Importe = New Global.System.Data.DataColumn("Digito_Inicial_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Importe)
            Me.columnDigito_Final_Importe = New Global.System.Data.DataColumn("Digito_Final_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Importe)
            Me.columnImpresora = New Global.System.Data.DataColumn("Impresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora)
            Me.columnEAN_13 = New Global.System.Data.DataColumn("EAN_13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEAN_13)
            Me.columnUsarImporteUnitarioEnTotal = New Global.System.Data.DataColumn("UsarImporteUnitarioEnTotal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsarImporteUnitarioEnTotal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnPerfil.Unique = true
            Me.columnDescripcion.AllowDBNull = false
            Me.columnDescripcion.MaxLength = 40
            Me.columnFecha_Caducidad.AllowDBNull = false
            Me.columnCaducidad.AllowDBNull = false
            Me.columnFecha_Consumo_Pref.AllowDBNull = false
            Me.columnConsumo_Pref.AllowDBNull = false
            Me.columnFecha_Envasado.AllowDBNull = false
            Me.columnFecha_Produccion.AllowDBNull = false
            Me.columnLugar_Despiece.AllowDBNull = false
            Me.columnRuta.AllowDBNull = false
            Me.columnLote.AllowDBNull = false
            Me.columnPregunta1.AllowDBNull = false
            Me.columnDescripcion_Pregunta1.AllowDBNull = false
            Me.columnDescripcion_Pregunta1.MaxLength = 80
            Me.columnPregunta2.AllowDBNull = false
            Me.columnDescripcion_Pregunta2.AllowDBNull = false
            Me.columnDescripcion_Pregunta2.MaxLength = 80
            Me.columnPregunta3.AllowDBNull = false
            Me.columnDescripcion_Pregunta3.AllowDBNull = false
            Me.columnDescripcion_Pregunta3.MaxLength = 80
            Me.columnPregunta4.AllowDBNull = false
            Me.columnDescripcion_Pregunta4.AllowDBNull = false
            Me.columnDescripcion_Pregunta4.MaxLength = 80
            Me.columnPregunta5.AllowDBNull = false
            Me.columnDescripcion_Pregunta5.AllowDBNull = false
            Me.columnDescripcion_Pregunta5.MaxLength = 80
            Me.columnDiseno_Etiquetas.AllowDBNull = false
            Me.columnDiseno_Etiquetas.MaxLength = 20
            Me.columnTipoPrecio.AllowDBNull = false
            Me.columnDigito_Inicial_Activacion.AllowDBNull = false
            Me.columnDigito_Final_Activacion.AllowDBNull = false
            Me.columnCadena_Activacion.AllowDBNull = false
            Me.columnCadena_Activacion.MaxLength = 10
            Me.columnDigito_Inicial_Unidades.AllowDBNull = false
            Me.columnDigito_Final_Unidades.AllowDBNull = false
            Me.columnDigito_Inicial_Articulo.AllowDBNull = false
            Me.columnDigito_Final_Articulos.AllowDBNull = false
            Me.columnDigito_Inicial_Importe.AllowDBNull = false
            Me.columnDigito_Final_Importe.AllowDBNull = false
            Me.columnImpresora.AllowDBNull = false
            Me.columnEAN_13.AllowDBNull = false
            Me.columnUsarImporteUnitarioEnTotal.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPerfil_DeEmpaquetadoRow() As Perfil_DeEmpaquetadoRow
            Return CType(Me.NewRow,Perfil_DeEmpaquetadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfil_DeEmpaquetadoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfil_DeEmpaquetadoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Perfil_DeEmpaquetadoRowChangedEvent) Is Nothing) Then
                RaiseEvent Perfil_DeEmpaquetadoRowChanged(Me, New Perfil_DeEmpaquetadoRowChangeEvent(CType(e.Row,Perfil_DeEmpaquetadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Perfil_DeEmpaquetadoRowChangingEvent) Is Nothing) Then
                RaiseEvent Perfil_DeEmpaquetadoRowChanging(Me, New Perfil_DeEmpaquetadoRowChangeEvent(CType(e.Row,Perfil_DeEmpaquetadoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Perfil_DeEmpaquetadoRowDeletedEvent) Is Nothing) Then
                RaiseEvent Perfil_DeEmpaquetadoRowDeleted(Me, New Perfil_DeEmpaquetadoRowChangeEvent(CType(e.Row,Perfil_DeEmpaquetadoRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
