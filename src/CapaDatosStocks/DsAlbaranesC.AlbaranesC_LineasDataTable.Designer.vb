Option Strict Off
Option Explicit On

Partial Public Class DsAlbaranesC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AlbaranesC_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbaranesC_LineasRow)
        
        Private columnSerie_Albaran As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnLinea As Global.System.Data.DataColumn
        
        Private columnCod_Articulo As Global.System.Data.DataColumn
        
        Private columnDescripcion_Articulo As Global.System.Data.DataColumn
        
        Private columnUds As Global.System.Data.DataColumn
        
        Private columnCoeficiente As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnDto As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnUds_Regaladas As Global.System.Data.DataColumn
        
        Private columnCod_IVA As Global.System.Data.DataColumn
        
        Private columnPor_IVA As Global.System.Data.DataColumn
        
        Private columnPor_RE As Global.System.Data.DataColumn
        
        Private columnSerie_Pedido As Global.System.Data.DataColumn
        
        Private columnCod_Pedido As Global.System.Data.DataColumn
        
        Private columnLin_Pedido As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnCod_Proveedor As Global.System.Data.DataColumn
        
        Private columnCod_Almacen As Global.System.Data.DataColumn
        
        Private columnIndice_Coeficiente As Global.System.Data.DataColumn
        
        Private columnLote As Global.System.Data.DataColumn
        
        Private columnFecha_Lote As Global.System.Data.DataColumn
        
        Private columnFecha_Caducidad As Global.System.Data.DataColumn
        
        Private columnArticulo_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnUds_Trasp_Orig As Global.System.Data.DataColumn
        
        Private columnUds_Regalo_Trasp_Orig As Global.System.Data.DataColumn
        
        Private columnUds_Lote_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnPVerde As Global.System.Data.DataColumn
        
        Private columnPosicionVisual As Global.System.Data.DataColumn
        
        Private columnArticulo_NSerie As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnArticulo_TyC As Global.System.Data.DataColumn
        
        Private columnTemporada_Articulo As Global.System.Data.DataColumn
        
        Private columnTemporada_Actual As Global.System.Data.DataColumn
        
        Private columnPrecioCosteActualizar As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesC_LineasRowChanged As AlbaranesC_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesC_LineasRowDeleting As AlbaranesC_LineasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AlbaranesC_LineasRowDeleted As AlbaranesC_LineasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAlbaranesC_LineasRow(ByVal row As AlbaranesC_LineasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAlbaranesC_LineasRow( _
                    ByVal Serie_Albaran As String,  _
                    ByVal Codigo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Uds As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Uds_Regaladas As Decimal,  _
                    ByVal Cod_IVA As Decimal,  _
                    ByVal Por_IVA As Decimal,  _
                    ByVal Por_RE As Decimal,  _
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Lin_Pedido As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Cod_Almacen As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Lote As Date,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Uds_Trasp_Orig As Decimal,  _
                    ByVal Uds_Regalo_Trasp_Orig As Decimal,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal PVerde As Decimal,  _
                    ByVal PosicionVisual As Decimal,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Temporada_Articulo As String,  _
                    ByVal Temporada_Actual As String,  _
                    ByVal PrecioCosteActualizar As Boolean) As AlbaranesC_LineasRow
            Dim rowAlbaranesC_LineasRow As AlbaranesC_LineasRow = CType(Me.NewRow, AlbaranesC_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Serie_Albaran, Codigo, Linea, Cod_Articulo, Descripcion_Articulo, Uds, Coeficiente, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA, Por_RE, Serie_Pedido, Cod_Pedido, Lin_Pedido, Fecha, Cod_Proveedor, Cod_Almacen, Indice_Coeficiente, Lote, Fecha_Lote, Fecha_Caducidad, Articulo_Trazabilidad, Uds_Trasp_Orig, Uds_Regalo_Trasp_Orig, Uds_Lote_Trazabilidad, PVerde, PosicionVisual, Articulo_NSerie, Observaciones, Articulo_TyC, Temporada_Articulo, Temporada_Actual, PrecioCosteActualizar}
            rowAlbaranesC_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlbaranesC_LineasRow)
            Return rowAlbaranesC_LineasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySerie_AlbaranCodigoLinea(ByVal Serie_Albaran As String, ByVal Codigo As Decimal, ByVal Linea As Decimal) As AlbaranesC_LineasRow
            Return CType(Me.Rows.Find(New Object() {Serie_Albaran, Codigo, Linea}), AlbaranesC_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbaranesC_LineasDataTable = CType(MyBase.Clone, AlbaranesC_LineasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbaranesC_LineasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSerie_Albaran = MyBase.Columns("Serie_Albaran")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion_Articulo = MyBase.Columns("Descripcion_Articulo")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnCoeficiente = MyBase.Columns("Coeficiente")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnUds_Regaladas = MyBase.Columns("Uds_Regaladas")
            Me.columnCod_IVA = MyBase.Columns("Cod_IVA")
            Me.columnPor_IVA = MyBase.Columns("Por_IVA")
            Me.columnPor_RE = MyBase.Columns("Por_RE")
            Me.columnSerie_Pedido = MyBase.Columns("Serie_Pedido")
            Me.columnCod_Pedido = MyBase.Columns("Cod_Pedido")
            Me.columnLin_Pedido = MyBase.Columns("Lin_Pedido")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnCod_Almacen = MyBase.Columns("Cod_Almacen")
            Me.columnIndice_Coeficiente = MyBase.Columns("Indice_Coeficiente")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnFecha_Lote = MyBase.Columns("Fecha_Lote")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnArticulo_Trazabilidad = MyBase.Columns("Articulo_Trazabilidad")
            Me.columnUds_Trasp_Orig = MyBase.Columns("Uds_Trasp_Orig")
            Me.columnUds_Regalo_Trasp_Orig = MyBase.Columns("Uds_Regalo_Trasp_Orig")
            Me.columnUds_Lote_Trazabilidad = MyBase.Columns("Uds_Lote_Trazabilidad")
            Me.columnPVerde = MyBase.Columns("PVerde")
            Me.columnPosicionVisual = MyBase.Columns("PosicionVisual")
            Me.columnArticulo_NSerie = MyBase.Columns("Articulo_NSerie")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
            Me.columnTemporada_Articulo = MyBase.Columns("Temporada_Articulo")
            Me.columnTemporada_Actual = MyBase.Columns("Temporada_Actual")
            Me.columnPrecioCosteActualizar = MyBase.Columns("PrecioCosteActualizar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSerie_Albaran = New Global.System.Data.DataColumn("Serie_Albaran", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Albaran)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnDescripcion_Articulo = New Global.System.Data.DataColumn("Descripcion_Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Articulo)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnCoeficiente = New Global.System.Data.DataColumn("Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeficiente)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnUds_Regaladas = New Global.System.Data.DataColumn("Uds_Regaladas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Regaladas)
            Me.columnCod_IVA = New Global.System.Data.DataColumn("Cod_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_IVA)
            Me.columnPor_IVA = New Global.System.Data.DataColumn("Por_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_IVA)
            Me.columnPor_RE = New Global.System.Data.DataColumn("Por_RE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_RE)
            Me.columnSerie_Pedido = New Global.System.Data.DataColumn("Serie_Pedido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Pedido)
            Me.columnCod_Pedido = New Global.System.Data.DataColumn("Cod_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Pedido)
            Me.columnLin_Pedido = New Global.System.Data.DataColumn("Lin_Pedido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLin_Pedido)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            Me.columnCod_Almacen = New Global.System.Data.DataColumn("Cod_Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Almacen)
            Me.columnIndice_Coeficiente = New Global.System.Data.DataColumn("Indice_Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice_Coeficiente)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnFecha_Lote = New Global.System.Data.DataColumn("Fecha_Lote", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Lote)
            Me.columnFecha_Caducidad = New Global.System.Data.DataColumn("Fecha_Caducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Caducidad)
            Me.columnArticulo_Trazabilidad = New Global.System.Data.DataColumn("Articulo_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Trazabilidad)
            Me.columnUds_Trasp_Orig = New Global.System.Data.DataColumn("Uds_Trasp_Orig", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Trasp_Orig)
            Me.columnUds_Regalo_Trasp_Orig = New Global.System.Data.DataColumn("Uds_Regalo_Trasp_Orig", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Regalo_Trasp_Orig)
            Me.columnUds_Lote_Trazabilidad = New Global.System.Data.DataColumn("Uds_Lote_Trazabilidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Lote_Trazabilidad)
            Me.columnPVerde = New Global.System.Data.DataColumn("PVerde", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVerde)
            Me.columnPosicionVisual = New Global.System.Data.DataColumn("PosicionVisual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicionVisual)
            Me.columnArticulo_NSerie = New Global.System.Data.DataColumn("Articulo_NSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_NSerie)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
            Me.columnTemporada_Articulo = New Global.System.Data.DataColumn("Temporada_Articulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada_Articulo)
            Me.columnTemporada_Actual = New Global.System.Data.DataColumn("Temporada_Actual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada_Actual)
            Me.columnPrecioCosteActualizar = New Global.System.Data.DataColumn("PrecioCosteActualizar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCosteActualizar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie_Albaran, Me.columnCodigo, Me.columnLinea}, true))
            Me.columnSerie_Albaran.AllowDBNull = false
            Me.columnSerie_Albaran.MaxLength = 6
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnCod_Articulo.AllowDBNull = false
            Me.columnDescripcion_Articulo.AllowDBNull = false
            Me.columnDescripcion_Articulo.MaxLength = 50
            Me.columnUds.AllowDBNull = false
            Me.columnCoeficiente.AllowDBNull = false
            Me.columnPrecio.AllowDBNull = false
            Me.columnDto.AllowDBNull = false
            Me.columnTotal.AllowDBNull = false
            Me.columnUds_Regaladas.AllowDBNull = false
            Me.columnCod_IVA.AllowDBNull = false
            Me.columnPor_IVA.AllowDBNull = false
            Me.columnPor_RE.AllowDBNull = false
            Me.columnSerie_Pedido.AllowDBNull = false
            Me.columnSerie_Pedido.MaxLength = 6
            Me.columnCod_Pedido.AllowDBNull = false
            Me.columnLin_Pedido.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnCod_Proveedor.AllowDBNull = false
            Me.columnCod_Almacen.AllowDBNull = false
            Me.columnIndice_Coeficiente.AllowDBNull = false
            Me.columnLote.AllowDBNull = false
            Me.columnLote.MaxLength = 20
            Me.columnFecha_Lote.AllowDBNull = false
            Me.columnFecha_Caducidad.AllowDBNull = false
            Me.columnArticulo_Trazabilidad.AllowDBNull = false
            Me.columnUds_Trasp_Orig.AllowDBNull = false
            Me.columnUds_Regalo_Trasp_Orig.AllowDBNull = false
            Me.columnUds_Lote_Trazabilidad.AllowDBNull = false
            Me.columnPVerde.AllowDBNull = false
            Me.columnPosicionVisual.AllowDBNull = false
            Me.columnArticulo_NSerie.AllowDBNull = false
            Me.columnObservaciones.AllowDBNull = false
            Me.columnObservaciones.MaxLength = 40
            Me.columnArticulo_TyC.AllowDBNull = false
            Me.columnTemporada_Articulo.AllowDBNull = false
            Me.columnTemporada_Articulo.MaxLength = 10
            Me.columnTemporada_Actual.AllowDBNull = false
            Me.columnTemporada_Actual.MaxLength = 10
            Me.columnPrecioCosteActualizar.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAlbaranesC_LineasRow() As AlbaranesC_LineasRow
            Return CType(Me.NewRow, AlbaranesC_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbaranesC_LineasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbaranesC_LineasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AlbaranesC_LineasRowChangedEvent) Is Nothing) Then
                RaiseEvent AlbaranesC_LineasRowChanged(Me, New AlbaranesC_LineasRowChangeEvent(CType(e.Row,AlbaranesC_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AlbaranesC_LineasRowChangingEvent) Is Nothing) Then
                RaiseEvent AlbaranesC_LineasRowChanging(Me, New AlbaranesC_LineasRowChangeEvent(CType(e.Row,AlbaranesC_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AlbaranesC_LineasRowDeletedEvent) Is Nothing) Then
                RaiseEvent AlbaranesC_LineasRowDeleted(Me, New AlbaranesC_LineasRowChangeEvent(CType(e.Row,AlbaranesC_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AlbaranesC_LineasRowDeletingEvent) Is Nothing) Then
                RaiseEvent AlbaranesC_LineasRowDeleting(Me, New AlbaranesC_LineasRowChangeEvent(CType(e.Row,AlbaranesC_LineasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAlbaranesC_LineasRow(ByVal row As AlbaranesC_LineasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsAlbaranesC = New DsAlbaranesC()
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
            attribute2.FixedValue = "AlbaranesC_LineasDataTable"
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
