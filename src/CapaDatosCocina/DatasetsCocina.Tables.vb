Option Strict Off
Option Explicit On

' The kitchen's typed DataSets: the tables, rows, relations and members that the
' designer pieces and the callers name, written in the
' designer's own shape from the columns the pieces, table adapters and callers use.

Partial Public Class DsCocina
    Inherits Global.System.Data.DataSet


    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Cocina_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Cocina_CabeceraRowChangeEvent)

    Public Delegate Sub Cocina_NivelRowChangeEventHandler(ByVal sender As Object, ByVal e As Cocina_NivelRowChangeEvent)

    Partial Public Class Cocina_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_CabeceraRow)


        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property Tipo_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Envio
            End Get
        End Property

        Public ReadOnly Property ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property Nombre_SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Salon
            End Get
        End Property

        Public ReadOnly Property Numero_ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Referencia
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Nombre_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Terminal
            End Get
        End Property

        Public ReadOnly Property Num_Comanda_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Comanda_Cocina
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property Empleado_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Envio
            End Get
        End Property

        Public ReadOnly Property Nombre_Empleado_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Empleado_Envio
            End Get
        End Property

        Public ReadOnly Property Empleado_AperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Apertura
            End Get
        End Property

        Public ReadOnly Property Nombre_Empleado_AperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Empleado_Apertura
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property Numero_SlipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Slip
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera1
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera2
            End Get
        End Property

        Public ReadOnly Property Nota_Cabecera3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Cabecera3
            End Get
        End Property

        Public ReadOnly Property Numero_Ticket_AparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ticket_Aparcado
            End Get
        End Property

        Public ReadOnly Property Comentario_Ticket_AparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Ticket_Aparcado
            End Get
        End Property

        Public ReadOnly Property Direccion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_clienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_cliente
            End Get
        End Property

        Public ReadOnly Property Tel_FijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo
            End Get
        End Property

        Public ReadOnly Property Tel_MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil
            End Get
        End Property

        Public ReadOnly Property Codigo_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Zona
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property CIF_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF_Cliente
            End Get
        End Property

        Public ReadOnly Property SuTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuTurno
            End Get
        End Property

        Public ReadOnly Property HoraPreparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraPreparacion
            End Get
        End Property

        Public ReadOnly Property IdWeblinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdWeblink
            End Get
        End Property

        Public ReadOnly Property IdMarketplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdMarketplace
            End Get
        End Property

        Public ReadOnly Property NombreMarketplaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreMarketplace
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_CabeceraRow
            Get
                Return CType(Me.Rows(index),Cocina_CabeceraRow)
            End Get
        End Property

        Public Event Cocina_CabeceraRowChanging As Cocina_CabeceraRowChangeEventHandler

        Public Event Cocina_CabeceraRowChanged As Cocina_CabeceraRowChangeEventHandler

        Public Event Cocina_CabeceraRowDeleting As Cocina_CabeceraRowChangeEventHandler

        Public Event Cocina_CabeceraRowDeleted As Cocina_CabeceraRowChangeEventHandler

        Public Overloads Sub AddCocina_CabeceraRow(ByVal row As Cocina_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

    End Class

    Partial Public Class Cocina_NivelDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_NivelRow)


        Public Overloads Sub AddCocina_NivelRow(ByVal row As Cocina_NivelRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCocina_NivelRow(ByVal Id As Decimal, ByVal Nivel As Decimal) As Cocina_NivelRow
            Dim rowCocina_NivelRow As Cocina_NivelRow = CType(Me.NewRow,Cocina_NivelRow)
            Dim columnValuesArray() As Object = New Object() {Id, Nivel}
            rowCocina_NivelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_NivelRow)
            Return rowCocina_NivelRow
        End Function

        Public Function FindByIdNivel(ByVal Id As Decimal, ByVal Nivel As Decimal) As Cocina_NivelRow
            Return CType(Me.Rows.Find(New Object() {Id, Nivel}),Cocina_NivelRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_NivelDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnNivel = MyBase.Columns("Nivel")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnNivel}, True))
            Me.columnId.AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
        End Sub

        Public Function NewCocina_NivelRow() As Cocina_NivelRow
            Return CType(Me.NewRow,Cocina_NivelRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_NivelRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_NivelRow)
        End Function

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Cocina_NivelRowChanging(Me, New Cocina_NivelRowChangeEvent(CType(e.Row,Cocina_NivelRow), e.Action))
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_LineasRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnNivel As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnDescripcion_Ticket As Global.System.Data.DataColumn
        Private columnPrecio As Global.System.Data.DataColumn
        Private columnTotal_Linea As Global.System.Data.DataColumn
        Private columnLinea_Cambio As Global.System.Data.DataColumn
        Private columnSubmesa As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Descripcion_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Ticket
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property Linea_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cambio
            End Get
        End Property

        Public ReadOnly Property SubmesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmesa
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_LineasRow
            Get
                Return CType(Me.Rows(index),Cocina_LineasRow)
            End Get
        End Property

        Public Overloads Sub AddCocina_LineasRow(ByVal row As Cocina_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCocina_LineasRow(ByVal Id As Decimal, ByVal Nivel As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal UnidadesEnComanda As Decimal, ByVal Descripcion As String, ByVal Descripcion_Ticket As String, ByVal Precio As Decimal, ByVal Total_Linea As Decimal, ByVal Es_Principal As Boolean, ByVal EsCambioDeUnidades As Boolean, ByVal Destacar As Boolean, ByVal Linea_Cambio As Decimal, ByVal Submesa As Decimal) As Cocina_LineasRow
            Dim rowCocina_LineasRow As Cocina_LineasRow = CType(Me.NewRow,Cocina_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Id, Nivel, Linea, Unidades, UnidadesEnComanda, Descripcion, Descripcion_Ticket, Precio, Total_Linea, Es_Principal, EsCambioDeUnidades, Destacar, Linea_Cambio, Submesa}
            rowCocina_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_LineasRow)
            Return rowCocina_LineasRow
        End Function

        Public Function FindByIdLinea(ByVal Id As Decimal, ByVal Linea As Decimal) As Cocina_LineasRow
            Return CType(Me.Rows.Find(New Object() {Id, Linea}),Cocina_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_LineasDataTable = CType(MyBase.Clone,Cocina_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Ticket = MyBase.Columns("Descripcion_Ticket")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnLinea_Cambio = MyBase.Columns("Linea_Cambio")
            Me.columnSubmesa = MyBase.Columns("Submesa")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            MyBase.Columns.Add("UnidadesEnComanda", GetType(Decimal))
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Ticket = New Global.System.Data.DataColumn("Descripcion_Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Ticket)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            MyBase.Columns.Add("Es_Principal", GetType(Boolean))
            MyBase.Columns.Add("EsCambioDeUnidades", GetType(Boolean))
            MyBase.Columns.Add("Destacar", GetType(Boolean))
            Me.columnLinea_Cambio = New Global.System.Data.DataColumn("Linea_Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cambio)
            Me.columnSubmesa = New Global.System.Data.DataColumn("Submesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmesa)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            MyBase.Columns("UnidadesEnComanda").AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            Me.columnDescripcion_Ticket.AllowDBNull = False
            Me.columnPrecio.AllowDBNull = False
            Me.columnTotal_Linea.AllowDBNull = False
            MyBase.Columns("Es_Principal").AllowDBNull = False
            MyBase.Columns("EsCambioDeUnidades").AllowDBNull = False
            MyBase.Columns("Destacar").AllowDBNull = False
            Me.columnLinea_Cambio.AllowDBNull = False
            Me.columnSubmesa.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_LineasRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_Comentarios_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_Comentarios_LineasRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnLinea_Cocina As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Comentarios_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property Linea_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cocina
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_Comentarios_LineasRow
            Get
                Return CType(Me.Rows(index),Cocina_Comentarios_LineasRow)
            End Get
        End Property

        Public Overloads Sub AddCocina_Comentarios_LineasRow(ByVal row As Cocina_Comentarios_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCocina_Comentarios_LineasRow(ByVal Id As Decimal, ByVal Linea_Cocina As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As Cocina_Comentarios_LineasRow
            Dim rowCocina_Comentarios_LineasRow As Cocina_Comentarios_LineasRow = CType(Me.NewRow,Cocina_Comentarios_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Id, Linea_Cocina, Linea, Unidades, Descripcion}
            rowCocina_Comentarios_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_Comentarios_LineasRow)
            Return rowCocina_Comentarios_LineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_Comentarios_LineasDataTable = CType(MyBase.Clone,Cocina_Comentarios_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_Comentarios_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnLinea_Cocina = MyBase.Columns("Linea_Cocina")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnLinea_Cocina = New Global.System.Data.DataColumn("Linea_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cocina)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea_Cocina, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnLinea_Cocina.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_Comentarios_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_Comentarios_LineasRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_MenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_MenuRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnNivel As Global.System.Data.DataColumn
        Private columnLinea_Cocina As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnLinea_Cambio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Menu"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        Public ReadOnly Property Linea_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cocina
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Linea_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cambio
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_MenuRow
            Get
                Return CType(Me.Rows(index),Cocina_MenuRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_MenuDataTable = CType(MyBase.Clone,Cocina_MenuDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_MenuDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnLinea_Cocina = MyBase.Columns("Linea_Cocina")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnLinea_Cambio = MyBase.Columns("Linea_Cambio")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnLinea_Cocina = New Global.System.Data.DataColumn("Linea_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cocina)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            MyBase.Columns.Add("UnidadesEnComanda", GetType(Decimal))
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("EsCambioDeUnidades", GetType(Boolean))
            Me.columnLinea_Cambio = New Global.System.Data.DataColumn("Linea_Cambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cambio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea_Cocina, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
            Me.columnLinea_Cocina.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            MyBase.Columns("UnidadesEnComanda").AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("EsCambioDeUnidades").AllowDBNull = False
            Me.columnLinea_Cambio.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_MenuRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_MenuRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_FastfoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_FastfoodRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnLinea_Cocina As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Fastfood"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property Linea_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cocina
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_FastfoodRow
            Get
                Return CType(Me.Rows(index),Cocina_FastfoodRow)
            End Get
        End Property

        Public Overloads Sub AddCocina_FastfoodRow(ByVal row As Cocina_FastfoodRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCocina_FastfoodRow(ByVal Id As Decimal, ByVal Linea_Cocina As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Destacar As Boolean) As Cocina_FastfoodRow
            Dim rowCocina_FastfoodRow As Cocina_FastfoodRow = CType(Me.NewRow,Cocina_FastfoodRow)
            Dim columnValuesArray() As Object = New Object() {Id, Linea_Cocina, Linea, Unidades, Descripcion, Destacar}
            rowCocina_FastfoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_FastfoodRow)
            Return rowCocina_FastfoodRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_FastfoodDataTable = CType(MyBase.Clone,Cocina_FastfoodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_FastfoodDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnLinea_Cocina = MyBase.Columns("Linea_Cocina")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnLinea_Cocina = New Global.System.Data.DataColumn("Linea_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cocina)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("Destacar", GetType(Boolean))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea_Cocina, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnLinea_Cocina.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("Destacar").AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_FastfoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_FastfoodRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_SuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_SuplementosRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnLinea_Cocina As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Suplementos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property Linea_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cocina
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_SuplementosRow
            Get
                Return CType(Me.Rows(index),Cocina_SuplementosRow)
            End Get
        End Property

        Public Overloads Sub AddCocina_SuplementosRow(ByVal row As Cocina_SuplementosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCocina_SuplementosRow(ByVal Id As Decimal, ByVal Linea_Cocina As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As Cocina_SuplementosRow
            Dim rowCocina_SuplementosRow As Cocina_SuplementosRow = CType(Me.NewRow,Cocina_SuplementosRow)
            Dim columnValuesArray() As Object = New Object() {Id, Linea_Cocina, Linea, Unidades, Descripcion}
            rowCocina_SuplementosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_SuplementosRow)
            Return rowCocina_SuplementosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_SuplementosDataTable = CType(MyBase.Clone,Cocina_SuplementosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_SuplementosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnLinea_Cocina = MyBase.Columns("Linea_Cocina")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnLinea_Cocina = New Global.System.Data.DataColumn("Linea_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cocina)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea_Cocina, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnLinea_Cocina.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_SuplementosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_SuplementosRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_Comentarios_MenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_Comentarios_MenuRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnNivel As Global.System.Data.DataColumn
        Private columnLinea_Cocina As Global.System.Data.DataColumn
        Private columnLinea_Menu As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Comentarios_Menu"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        Public ReadOnly Property Linea_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cocina
            End Get
        End Property

        Public ReadOnly Property Linea_MenuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Menu
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_Comentarios_MenuRow
            Get
                Return CType(Me.Rows(index),Cocina_Comentarios_MenuRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_Comentarios_MenuDataTable = CType(MyBase.Clone,Cocina_Comentarios_MenuDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_Comentarios_MenuDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnLinea_Cocina = MyBase.Columns("Linea_Cocina")
            Me.columnLinea_Menu = MyBase.Columns("Linea_Menu")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnLinea_Cocina = New Global.System.Data.DataColumn("Linea_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cocina)
            Me.columnLinea_Menu = New Global.System.Data.DataColumn("Linea_Menu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Menu)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea_Cocina, Me.columnLinea_Menu, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
            Me.columnLinea_Cocina.AllowDBNull = False
            Me.columnLinea_Menu.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_Comentarios_MenuRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_Comentarios_MenuRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_Comentarios_SuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_Comentarios_SuplementosRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnLinea_Cocina As Global.System.Data.DataColumn
        Private columnLinea_Suplementos As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Comentarios_Suplementos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property Linea_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cocina
            End Get
        End Property

        Public ReadOnly Property Linea_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Suplementos
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_Comentarios_SuplementosRow
            Get
                Return CType(Me.Rows(index),Cocina_Comentarios_SuplementosRow)
            End Get
        End Property

        Public Overloads Sub AddCocina_Comentarios_SuplementosRow(ByVal row As Cocina_Comentarios_SuplementosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCocina_Comentarios_SuplementosRow(ByVal Id As Decimal, ByVal Linea_Cocina As Decimal, ByVal Linea_Suplementos As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As Cocina_Comentarios_SuplementosRow
            Dim rowCocina_Comentarios_SuplementosRow As Cocina_Comentarios_SuplementosRow = CType(Me.NewRow,Cocina_Comentarios_SuplementosRow)
            Dim columnValuesArray() As Object = New Object() {Id, Linea_Cocina, Linea_Suplementos, Linea, Unidades, Descripcion}
            rowCocina_Comentarios_SuplementosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_Comentarios_SuplementosRow)
            Return rowCocina_Comentarios_SuplementosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_Comentarios_SuplementosDataTable = CType(MyBase.Clone,Cocina_Comentarios_SuplementosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_Comentarios_SuplementosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnLinea_Cocina = MyBase.Columns("Linea_Cocina")
            Me.columnLinea_Suplementos = MyBase.Columns("Linea_Suplementos")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnLinea_Cocina = New Global.System.Data.DataColumn("Linea_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cocina)
            Me.columnLinea_Suplementos = New Global.System.Data.DataColumn("Linea_Suplementos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Suplementos)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea_Cocina, Me.columnLinea_Suplementos, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnLinea_Cocina.AllowDBNull = False
            Me.columnLinea_Suplementos.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_Comentarios_SuplementosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_Comentarios_SuplementosRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_PacksDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_PacksRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnLinea_Cocina As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Packs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property Linea_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cocina
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_PacksRow
            Get
                Return CType(Me.Rows(index),Cocina_PacksRow)
            End Get
        End Property

        Public Overloads Sub AddCocina_PacksRow(ByVal row As Cocina_PacksRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCocina_PacksRow(ByVal Id As Decimal, ByVal Linea_Cocina As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Destacar As Boolean) As Cocina_PacksRow
            Dim rowCocina_PacksRow As Cocina_PacksRow = CType(Me.NewRow,Cocina_PacksRow)
            Dim columnValuesArray() As Object = New Object() {Id, Linea_Cocina, Linea, Unidades, Descripcion, Destacar}
            rowCocina_PacksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_PacksRow)
            Return rowCocina_PacksRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_PacksDataTable = CType(MyBase.Clone,Cocina_PacksDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_PacksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnLinea_Cocina = MyBase.Columns("Linea_Cocina")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnLinea_Cocina = New Global.System.Data.DataColumn("Linea_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cocina)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("Destacar", GetType(Boolean))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea_Cocina, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnLinea_Cocina.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("Destacar").AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_PacksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_PacksRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Cocina_Suplementos_PacksDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cocina_Suplementos_PacksRow)

        Private columnId As Global.System.Data.DataColumn
        Private columnLinea_Cocina As Global.System.Data.DataColumn
        Private columnLinea_pack As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cocina_Suplementos_Packs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property Linea_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Cocina
            End Get
        End Property

        Public ReadOnly Property Linea_packColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_pack
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cocina_Suplementos_PacksRow
            Get
                Return CType(Me.Rows(index),Cocina_Suplementos_PacksRow)
            End Get
        End Property

        Public Overloads Sub AddCocina_Suplementos_PacksRow(ByVal row As Cocina_Suplementos_PacksRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCocina_Suplementos_PacksRow(ByVal Id As Decimal, ByVal Linea_Cocina As Decimal, ByVal Linea_pack As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As Cocina_Suplementos_PacksRow
            Dim rowCocina_Suplementos_PacksRow As Cocina_Suplementos_PacksRow = CType(Me.NewRow,Cocina_Suplementos_PacksRow)
            Dim columnValuesArray() As Object = New Object() {Id, Linea_Cocina, Linea_pack, Linea, Unidades, Descripcion}
            rowCocina_Suplementos_PacksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCocina_Suplementos_PacksRow)
            Return rowCocina_Suplementos_PacksRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cocina_Suplementos_PacksDataTable = CType(MyBase.Clone,Cocina_Suplementos_PacksDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cocina_Suplementos_PacksDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnLinea_Cocina = MyBase.Columns("Linea_Cocina")
            Me.columnLinea_pack = MyBase.Columns("Linea_pack")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnLinea_Cocina = New Global.System.Data.DataColumn("Linea_Cocina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Cocina)
            Me.columnLinea_pack = New Global.System.Data.DataColumn("Linea_pack", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_pack)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId, Me.columnLinea_Cocina, Me.columnLinea_pack, Me.columnLinea}, True))
            Me.columnId.AllowDBNull = False
            Me.columnLinea_Cocina.AllowDBNull = False
            Me.columnLinea_pack.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cocina_Suplementos_PacksRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cocina_Suplementos_PacksRow)
        End Function

    End Class

    Partial Public Class Cocina_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Cabecera As Cocina_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Cabecera = CType(Me.Table,Cocina_CabeceraDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.IdColumn) = value
            End Set
        End Property

        Public Property Tipo_Envio() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Tipo_EnvioColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Tipo_EnvioColumn) = value
            End Set
        End Property

        Public Property Impresora() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.ImpresoraColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.ImpresoraColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.TipoColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.TipoColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Salon_BarraColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Nombre_Salon() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Nombre_SalonColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Nombre_SalonColumn) = value
            End Set
        End Property

        Public Property Numero_Referencia() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Numero_ReferenciaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Numero_ReferenciaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.TerminalColumn) = value
            End Set
        End Property

        Public Property Nombre_Terminal() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Nombre_TerminalColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Nombre_TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Comanda_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Num_Comanda_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Num_Comanda_CocinaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return CType(Me(Me.tableCocina_Cabecera.FechaColumn),Date)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.FechaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.TurnoColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.TurnoColumn) = value
            End Set
        End Property

        Public Property Hora() As Date
            Get
                Return CType(Me(Me.tableCocina_Cabecera.HoraColumn),Date)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.HoraColumn) = value
            End Set
        End Property

        Public Property Empleado_Envio() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Empleado_EnvioColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Empleado_EnvioColumn) = value
            End Set
        End Property

        Public Property Nombre_Empleado_Envio() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Nombre_Empleado_EnvioColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Nombre_Empleado_EnvioColumn) = value
            End Set
        End Property

        Public Property Empleado_Apertura() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Empleado_AperturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Empleado_AperturaColumn) = value
            End Set
        End Property

        Public Property Nombre_Empleado_Apertura() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Nombre_Empleado_AperturaColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Nombre_Empleado_AperturaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.ComensalesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.ComensalesColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Codigo_ClienteColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Nombre_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Numero_Slip() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Numero_SlipColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Numero_SlipColumn) = value
            End Set
        End Property

        Public Property Nota_Cabecera1() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Nota_Cabecera1Column),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Nota_Cabecera1Column) = value
            End Set
        End Property

        Public Property Nota_Cabecera2() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Nota_Cabecera2Column),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Nota_Cabecera2Column) = value
            End Set
        End Property

        Public Property Nota_Cabecera3() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Nota_Cabecera3Column),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Nota_Cabecera3Column) = value
            End Set
        End Property

        Public Property Numero_Ticket_Aparcado() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Numero_Ticket_AparcadoColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Numero_Ticket_AparcadoColumn) = value
            End Set
        End Property

        Public Property Comentario_Ticket_Aparcado() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Comentario_Ticket_AparcadoColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Comentario_Ticket_AparcadoColumn) = value
            End Set
        End Property

        Public Property Direccion_Cliente() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Direccion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Direccion_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_cliente() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.CP_clienteColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.CP_clienteColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Tel_FijoColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Tel_FijoColumn) = value
            End Set
        End Property

        Public Property Tel_Movil() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Tel_MovilColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Tel_MovilColumn) = value
            End Set
        End Property

        Public Property Codigo_Zona() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Codigo_ZonaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Codigo_ZonaColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.Poblacion_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property CIF_Cliente() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.CIF_ClienteColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.CIF_ClienteColumn) = value
            End Set
        End Property

        Public Property SuTurno() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Cabecera.SuTurnoColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.SuTurnoColumn) = value
            End Set
        End Property

        Public Property HoraPreparacion() As Date
            Get
                Return CType(Me(Me.tableCocina_Cabecera.HoraPreparacionColumn),Date)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.HoraPreparacionColumn) = value
            End Set
        End Property

        Public Property IdWeblink() As Integer
            Get
                Return CType(Me(Me.tableCocina_Cabecera.IdWeblinkColumn),Integer)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.IdWeblinkColumn) = value
            End Set
        End Property

        Public Property IdMarketplace() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.IdMarketplaceColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.IdMarketplaceColumn) = value
            End Set
        End Property

        Public Property NombreMarketplace() As String
            Get
                Return CType(Me(Me.tableCocina_Cabecera.NombreMarketplaceColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Cabecera.NombreMarketplaceColumn) = value
            End Set
        End Property

    End Class

    Public Class Cocina_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cocina_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cocina_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Cocina_CabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Cocina_NivelRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Nivel As Cocina_NivelDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Nivel = CType(Me.Table,Cocina_NivelDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Nivel.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Nivel.IdColumn) = value
            End Set
        End Property

        Public Property Nivel() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Nivel.NivelColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Nivel.NivelColumn) = value
            End Set
        End Property

        Public Property Cocina_CabeceraRow() As Cocina_CabeceraRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cabecera_Nivel")),Cocina_CabeceraRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cabecera_Nivel"))
            End Set
        End Property

    End Class

    Public Class Cocina_NivelRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cocina_NivelRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cocina_NivelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Cocina_NivelRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Cocina_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Lineas As Cocina_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Lineas = CType(Me.Table,Cocina_LineasDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Lineas.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Lineas.IdColumn) = value
            End Set
        End Property

        Public Property Nivel() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Lineas.NivelColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Lineas.NivelColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Lineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property UnidadesEnComanda() As Decimal
            Get
                Return CType(Me("UnidadesEnComanda"),Decimal)
            End Get
            Set
                Me("UnidadesEnComanda") = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Lineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Descripcion_Ticket() As String
            Get
                Return CType(Me(Me.tableCocina_Lineas.Descripcion_TicketColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Lineas.Descripcion_TicketColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Lineas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Total_Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Lineas.Total_LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Lineas.Total_LineaColumn) = value
            End Set
        End Property

        Public Property EsCambioDeUnidades() As Boolean
            Get
                Return CType(Me("EsCambioDeUnidades"),Boolean)
            End Get
            Set
                Me("EsCambioDeUnidades") = value
            End Set
        End Property

        Public Property Destacar() As Boolean
            Get
                Return CType(Me("Destacar"),Boolean)
            End Get
            Set
                Me("Destacar") = value
            End Set
        End Property

        Public Property Submesa() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Lineas.SubmesaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Lineas.SubmesaColumn) = value
            End Set
        End Property

        Public Property Cocina_NivelRow() As Cocina_NivelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Nivel_Lineas")),Cocina_NivelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Nivel_Lineas"))
            End Set
        End Property

    End Class

    Partial Public Class Cocina_Comentarios_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Comentarios_Lineas As Cocina_Comentarios_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Comentarios_Lineas = CType(Me.Table,Cocina_Comentarios_LineasDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Lineas.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Lineas.IdColumn) = value
            End Set
        End Property

        Public Property Linea_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Lineas.Linea_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Lineas.Linea_CocinaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Lineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Lineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cocina_LineasRow() As Cocina_LineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Lineas_Comentarios")),Cocina_LineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Lineas_Comentarios"))
            End Set
        End Property

    End Class

    Partial Public Class Cocina_MenuRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Menu As Cocina_MenuDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Menu = CType(Me.Table,Cocina_MenuDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Menu.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Menu.IdColumn) = value
            End Set
        End Property

        Public Property Nivel() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Menu.NivelColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Menu.NivelColumn) = value
            End Set
        End Property

        Public Property Linea_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Menu.Linea_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Menu.Linea_CocinaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Menu.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Menu.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Menu.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Menu.UnidadesColumn) = value
            End Set
        End Property

        Public Property UnidadesEnComanda() As Decimal
            Get
                Return CType(Me("UnidadesEnComanda"),Decimal)
            End Get
            Set
                Me("UnidadesEnComanda") = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Menu.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Menu.DescripcionColumn) = value
            End Set
        End Property

        Public Property EsCambioDeUnidades() As Boolean
            Get
                Return CType(Me("EsCambioDeUnidades"),Boolean)
            End Get
            Set
                Me("EsCambioDeUnidades") = value
            End Set
        End Property

        Public Property Cocina_LineasRow() As Cocina_LineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Lineas_Menu")),Cocina_LineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Lineas_Menu"))
            End Set
        End Property

    End Class

    Partial Public Class Cocina_FastfoodRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Fastfood As Cocina_FastfoodDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Fastfood = CType(Me.Table,Cocina_FastfoodDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Fastfood.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Fastfood.IdColumn) = value
            End Set
        End Property

        Public Property Linea_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Fastfood.Linea_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Fastfood.Linea_CocinaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Fastfood.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Fastfood.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Fastfood.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Fastfood.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Fastfood.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Fastfood.DescripcionColumn) = value
            End Set
        End Property

        Public Property Destacar() As Boolean
            Get
                Return CType(Me("Destacar"),Boolean)
            End Get
            Set
                Me("Destacar") = value
            End Set
        End Property

        Public Property Cocina_LineasRow() As Cocina_LineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Lineas_Fastfood")),Cocina_LineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Lineas_Fastfood"))
            End Set
        End Property

    End Class

    Partial Public Class Cocina_SuplementosRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Suplementos As Cocina_SuplementosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Suplementos = CType(Me.Table,Cocina_SuplementosDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos.IdColumn) = value
            End Set
        End Property

        Public Property Linea_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos.Linea_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos.Linea_CocinaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Suplementos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Suplementos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cocina_LineasRow() As Cocina_LineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Lineas_Suplementos")),Cocina_LineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Lineas_Suplementos"))
            End Set
        End Property

    End Class

    Partial Public Class Cocina_Comentarios_MenuRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Comentarios_Menu As Cocina_Comentarios_MenuDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Comentarios_Menu = CType(Me.Table,Cocina_Comentarios_MenuDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Menu.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Menu.IdColumn) = value
            End Set
        End Property

        Public Property Nivel() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Menu.NivelColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Menu.NivelColumn) = value
            End Set
        End Property

        Public Property Linea_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Menu.Linea_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Menu.Linea_CocinaColumn) = value
            End Set
        End Property

        Public Property Linea_Menu() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Menu.Linea_MenuColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Menu.Linea_MenuColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Menu.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Menu.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Menu.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Menu.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Menu.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Menu.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cocina_MenuRow() As Cocina_MenuRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Menu_Comentarios")),Cocina_MenuRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Menu_Comentarios"))
            End Set
        End Property

    End Class

    Partial Public Class Cocina_Comentarios_SuplementosRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Comentarios_Suplementos As Cocina_Comentarios_SuplementosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Comentarios_Suplementos = CType(Me.Table,Cocina_Comentarios_SuplementosDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Suplementos.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Suplementos.IdColumn) = value
            End Set
        End Property

        Public Property Linea_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Suplementos.Linea_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Suplementos.Linea_CocinaColumn) = value
            End Set
        End Property

        Public Property Linea_Suplementos() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Suplementos.Linea_SuplementosColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Suplementos.Linea_SuplementosColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Suplementos.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Suplementos.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Suplementos.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Suplementos.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Comentarios_Suplementos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Comentarios_Suplementos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cocina_SuplementosRow() As Cocina_SuplementosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Suplementos_Comentarios")),Cocina_SuplementosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Suplementos_Comentarios"))
            End Set
        End Property

    End Class

    Partial Public Class Cocina_PacksRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Packs As Cocina_PacksDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Packs = CType(Me.Table,Cocina_PacksDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Packs.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Packs.IdColumn) = value
            End Set
        End Property

        Public Property Linea_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Packs.Linea_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Packs.Linea_CocinaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Packs.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Packs.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Packs.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Packs.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Packs.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Packs.DescripcionColumn) = value
            End Set
        End Property

        Public Property Destacar() As Boolean
            Get
                Return CType(Me("Destacar"),Boolean)
            End Get
            Set
                Me("Destacar") = value
            End Set
        End Property

        Public Property Cocina_LineasRow() As Cocina_LineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cocina_Lineas_Cocina_Packs")),Cocina_LineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cocina_Lineas_Cocina_Packs"))
            End Set
        End Property

    End Class

    Partial Public Class Cocina_Suplementos_PacksRow
        Inherits Global.System.Data.DataRow

        Private tableCocina_Suplementos_Packs As Cocina_Suplementos_PacksDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCocina_Suplementos_Packs = CType(Me.Table,Cocina_Suplementos_PacksDataTable)
        End Sub

        Public Property Id() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos_Packs.IdColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos_Packs.IdColumn) = value
            End Set
        End Property

        Public Property Linea_Cocina() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos_Packs.Linea_CocinaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos_Packs.Linea_CocinaColumn) = value
            End Set
        End Property

        Public Property Linea_pack() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos_Packs.Linea_packColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos_Packs.Linea_packColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos_Packs.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos_Packs.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableCocina_Suplementos_Packs.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableCocina_Suplementos_Packs.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableCocina_Suplementos_Packs.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableCocina_Suplementos_Packs.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cocina_PacksRow() As Cocina_PacksRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Cocina_Packs_Cocina_Suplementos_Packs")),Cocina_PacksRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Cocina_Packs_Cocina_Suplementos_Packs"))
            End Set
        End Property

    End Class

End Class

Partial Public Class DsMonitorCocina
    Inherits Global.System.Data.DataSet


    Private Sub InitClass()
        Me.DataSetName = "DsMonitorCocina"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsMonitorCocina.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLineasComentarios = New LineasComentariosDataTable()
        MyBase.Tables.Add(Me.tableLineasComentarios)
        Me.tableLineasFastFood = New LineasFastFoodDataTable()
        MyBase.Tables.Add(Me.tableLineasFastFood)
        Me.tableLineasSuplementos = New LineasSuplementosDataTable()
        MyBase.Tables.Add(Me.tableLineasSuplementos)
        Me.tableSuplementosComentarios = New SuplementosComentariosDataTable()
        MyBase.Tables.Add(Me.tableSuplementosComentarios)
        Me.tableComandasLineas = New ComandasLineasDataTable()
        MyBase.Tables.Add(Me.tableComandasLineas)
        Me.tableComandaNiveles = New ComandaNivelesDataTable()
        MyBase.Tables.Add(Me.tableComandaNiveles)
        Me.tableCabeceraComanda = New CabeceraComandaDataTable()
        MyBase.Tables.Add(Me.tableCabeceraComanda)
        Me.tableNivelPlatos = New NivelPlatosDataTable()
        MyBase.Tables.Add(Me.tableNivelPlatos)
        Me.tableVistaResumen = New VistaResumenDataTable()
        MyBase.Tables.Add(Me.tableVistaResumen)
        Me.tableLineasPack = New LineasPackDataTable()
        MyBase.Tables.Add(Me.tableLineasPack)
        Me.tableSuplementosPack = New SuplementosPackDataTable()
        MyBase.Tables.Add(Me.tableSuplementosPack)
        Me.tableLineasTraspasos = New LineasTraspasosDataTable()
        MyBase.Tables.Add(Me.tableLineasTraspasos)
        Me.tableVistaResumenPlatosDetalle = New VistaResumenPlatosDetalleDataTable()
        MyBase.Tables.Add(Me.tableVistaResumenPlatosDetalle)
        Me.tableAvisoDeComanda = New AvisoDeComandaDataTable()
        MyBase.Tables.Add(Me.tableAvisoDeComanda)
        Me.tableAvisoDeLineaComanda = New AvisoDeLineaComandaDataTable()
        MyBase.Tables.Add(Me.tableAvisoDeLineaComanda)
        Me.relationFK_SuplementosComentarios_LineasSuplementos = New Global.System.Data.DataRelation("FK_SuplementosComentarios_LineasSuplementos", New Global.System.Data.DataColumn() {Me.tableLineasSuplementos.IdLineaComandaColumn, Me.tableLineasSuplementos.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableSuplementosComentarios.IdLineaComandaColumn, Me.tableSuplementosComentarios.Linea_SuplementoColumn}, False)
        Me.Relations.Add(Me.relationFK_SuplementosComentarios_LineasSuplementos)
        Me.relationFK_LineasComentarios_ComandasLineas = New Global.System.Data.DataRelation("FK_LineasComentarios_ComandasLineas", New Global.System.Data.DataColumn() {Me.tableComandasLineas.IdLineaColumn}, New Global.System.Data.DataColumn() {Me.tableLineasComentarios.IdLineaComandaColumn}, False)
        Me.Relations.Add(Me.relationFK_LineasComentarios_ComandasLineas)
        Me.relationFK_LineasFastFood_ComandasLineas = New Global.System.Data.DataRelation("FK_LineasFastFood_ComandasLineas", New Global.System.Data.DataColumn() {Me.tableComandasLineas.IdLineaColumn}, New Global.System.Data.DataColumn() {Me.tableLineasFastFood.IdLineaComandaColumn}, False)
        Me.Relations.Add(Me.relationFK_LineasFastFood_ComandasLineas)
        Me.relationFK_LineasSuplementos_ComandasLineas = New Global.System.Data.DataRelation("FK_LineasSuplementos_ComandasLineas", New Global.System.Data.DataColumn() {Me.tableComandasLineas.IdLineaColumn}, New Global.System.Data.DataColumn() {Me.tableLineasSuplementos.IdLineaComandaColumn}, False)
        Me.Relations.Add(Me.relationFK_LineasSuplementos_ComandasLineas)
        Me.relationFK_ComandaNiveles_CabeceraComanda = New Global.System.Data.DataRelation("FK_ComandaNiveles_CabeceraComanda", New Global.System.Data.DataColumn() {Me.tableCabeceraComanda.TerminalColumn, Me.tableCabeceraComanda.Num_ComandaColumn}, New Global.System.Data.DataColumn() {Me.tableComandaNiveles.TerminalColumn, Me.tableComandaNiveles.NumComandaColumn}, False)
        Me.Relations.Add(Me.relationFK_ComandaNiveles_CabeceraComanda)
        Me.relationFK_ComandaNiveles_NivelPlatos = New Global.System.Data.DataRelation("FK_ComandaNiveles_NivelPlatos", New Global.System.Data.DataColumn() {Me.tableNivelPlatos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableComandaNiveles.NivelColumn}, False)
        Me.Relations.Add(Me.relationFK_ComandaNiveles_NivelPlatos)
        Me.relationFK_ComandasLineas_CN = New Global.System.Data.DataRelation("FK_ComandasLineas_CN", New Global.System.Data.DataColumn() {Me.tableComandaNiveles.TerminalColumn, Me.tableComandaNiveles.NumComandaColumn, Me.tableComandaNiveles.NivelColumn}, New Global.System.Data.DataColumn() {Me.tableComandasLineas.TerminalColumn, Me.tableComandasLineas.Num_ComandaColumn, Me.tableComandasLineas.NivelColumn}, False)
        Me.Relations.Add(Me.relationFK_ComandasLineas_CN)
        Me.relationFK_LineasPack_ComandasLineas = New Global.System.Data.DataRelation("FK_LineasPack_ComandasLineas", New Global.System.Data.DataColumn() {Me.tableComandasLineas.IdLineaColumn}, New Global.System.Data.DataColumn() {Me.tableLineasPack.IdLineaComandaColumn}, False)
        Me.Relations.Add(Me.relationFK_LineasPack_ComandasLineas)
        Me.relationFK_SuplementosPack_LineasPack = New Global.System.Data.DataRelation("FK_SuplementosPack_LineasPack", New Global.System.Data.DataColumn() {Me.tableLineasPack.IdLineaComandaColumn, Me.tableLineasPack.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableSuplementosPack.IdLineaComandaColumn, Me.tableSuplementosPack.Linea_PackColumn}, False)
        Me.Relations.Add(Me.relationFK_SuplementosPack_LineasPack)
        Me.relationFK_LineasTraspasos_ComandasLineas = New Global.System.Data.DataRelation("FK_LineasTraspasos_ComandasLineas", New Global.System.Data.DataColumn() {Me.tableComandasLineas.IdLineaColumn}, New Global.System.Data.DataColumn() {Me.tableLineasTraspasos.IdLineaComandaColumn}, False)
        Me.Relations.Add(Me.relationFK_LineasTraspasos_ComandasLineas)
        Me.relationVistaResumen_VistaResumenPlatosDetalle = New Global.System.Data.DataRelation("VistaResumen_VistaResumenPlatosDetalle", New Global.System.Data.DataColumn() {Me.tableVistaResumen.DescripcionColumn}, New Global.System.Data.DataColumn() {Me.tableVistaResumenPlatosDetalle.DescripcionColumn}, False)
        Me.Relations.Add(Me.relationVistaResumen_VistaResumenPlatosDetalle)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub CabeceraComandaRowChangeEventHandler(ByVal sender As Object, ByVal e As CabeceraComandaRowChangeEvent)

    Public Delegate Sub NivelPlatosRowChangeEventHandler(ByVal sender As Object, ByVal e As NivelPlatosRowChangeEvent)

    Public Delegate Sub AvisoDeComandaRowChangeEventHandler(ByVal sender As Object, ByVal e As AvisoDeComandaRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class LineasComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineasComentariosRow)

        Private columnIdLineaComanda As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "LineasComentarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdLineaComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLineaComanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LineasComentariosRow
            Get
                Return CType(Me.Rows(index),LineasComentariosRow)
            End Get
        End Property

        Public Overloads Sub AddLineasComentariosRow(ByVal row As LineasComentariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineasComentariosRow(ByVal parentComandasLineasRowByFK_LineasComentarios_ComandasLineas As ComandasLineasRow, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As LineasComentariosRow
            Dim rowLineasComentariosRow As LineasComentariosRow = CType(Me.NewRow,LineasComentariosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, Unidades, Descripcion}
            If (Not (parentComandasLineasRowByFK_LineasComentarios_ComandasLineas) Is Nothing) Then
                columnValuesArray(0) = parentComandasLineasRowByFK_LineasComentarios_ComandasLineas(0)
            End If
            rowLineasComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineasComentariosRow)
            Return rowLineasComentariosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineasComentariosDataTable = CType(MyBase.Clone,LineasComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineasComentariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdLineaComanda = MyBase.Columns("IdLineaComanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdLineaComanda = New Global.System.Data.DataColumn("IdLineaComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLineaComanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdLineaComanda, Me.columnLinea}, True))
            Me.columnIdLineaComanda.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Public Function NewLineasComentariosRow() As LineasComentariosRow
            Return CType(Me.NewRow,LineasComentariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineasComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineasComentariosRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class LineasFastFoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineasFastFoodRow)

        Private columnIdLineaComanda As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "LineasFastFood"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdLineaComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLineaComanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LineasFastFoodRow
            Get
                Return CType(Me.Rows(index),LineasFastFoodRow)
            End Get
        End Property

        Public Overloads Sub AddLineasFastFoodRow(ByVal row As LineasFastFoodRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineasFastFoodRow(ByVal parentComandasLineasRowByFK_LineasFastFood_ComandasLineas As ComandasLineasRow, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Destacar As Boolean) As LineasFastFoodRow
            Dim rowLineasFastFoodRow As LineasFastFoodRow = CType(Me.NewRow,LineasFastFoodRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, Unidades, Descripcion, Destacar}
            If (Not (parentComandasLineasRowByFK_LineasFastFood_ComandasLineas) Is Nothing) Then
                columnValuesArray(0) = parentComandasLineasRowByFK_LineasFastFood_ComandasLineas(0)
            End If
            rowLineasFastFoodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineasFastFoodRow)
            Return rowLineasFastFoodRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineasFastFoodDataTable = CType(MyBase.Clone,LineasFastFoodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineasFastFoodDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdLineaComanda = MyBase.Columns("IdLineaComanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdLineaComanda = New Global.System.Data.DataColumn("IdLineaComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLineaComanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("Destacar", GetType(Boolean))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdLineaComanda, Me.columnLinea}, True))
            Me.columnIdLineaComanda.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("Destacar").AllowDBNull = False
        End Sub

        Public Function NewLineasFastFoodRow() As LineasFastFoodRow
            Return CType(Me.NewRow,LineasFastFoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineasFastFoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineasFastFoodRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class LineasSuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineasSuplementosRow)

        Private columnIdLineaComanda As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "LineasSuplementos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdLineaComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLineaComanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LineasSuplementosRow
            Get
                Return CType(Me.Rows(index),LineasSuplementosRow)
            End Get
        End Property

        Public Overloads Sub AddLineasSuplementosRow(ByVal row As LineasSuplementosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineasSuplementosRow(ByVal parentComandasLineasRowByFK_LineasSuplementos_ComandasLineas As ComandasLineasRow, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As LineasSuplementosRow
            Dim rowLineasSuplementosRow As LineasSuplementosRow = CType(Me.NewRow,LineasSuplementosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, Unidades, Descripcion}
            If (Not (parentComandasLineasRowByFK_LineasSuplementos_ComandasLineas) Is Nothing) Then
                columnValuesArray(0) = parentComandasLineasRowByFK_LineasSuplementos_ComandasLineas(0)
            End If
            rowLineasSuplementosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineasSuplementosRow)
            Return rowLineasSuplementosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineasSuplementosDataTable = CType(MyBase.Clone,LineasSuplementosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineasSuplementosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdLineaComanda = MyBase.Columns("IdLineaComanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdLineaComanda = New Global.System.Data.DataColumn("IdLineaComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLineaComanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdLineaComanda, Me.columnLinea}, True))
            Me.columnIdLineaComanda.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Public Function NewLineasSuplementosRow() As LineasSuplementosRow
            Return CType(Me.NewRow,LineasSuplementosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineasSuplementosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineasSuplementosRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class SuplementosComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of SuplementosComentariosRow)

        Private columnIdLineaComanda As Global.System.Data.DataColumn
        Private columnLinea_Suplemento As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SuplementosComentarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdLineaComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLineaComanda
            End Get
        End Property

        Public ReadOnly Property Linea_SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Suplemento
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SuplementosComentariosRow
            Get
                Return CType(Me.Rows(index),SuplementosComentariosRow)
            End Get
        End Property

        Public Overloads Sub AddSuplementosComentariosRow(ByVal row As SuplementosComentariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSuplementosComentariosRow(ByVal IdLineaComanda As Integer, ByVal Linea_Suplemento As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As SuplementosComentariosRow
            Dim rowSuplementosComentariosRow As SuplementosComentariosRow = CType(Me.NewRow,SuplementosComentariosRow)
            Dim columnValuesArray() As Object = New Object() {IdLineaComanda, Linea_Suplemento, Linea, Unidades, Descripcion}
            rowSuplementosComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSuplementosComentariosRow)
            Return rowSuplementosComentariosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SuplementosComentariosDataTable = CType(MyBase.Clone,SuplementosComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SuplementosComentariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdLineaComanda = MyBase.Columns("IdLineaComanda")
            Me.columnLinea_Suplemento = MyBase.Columns("Linea_Suplemento")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdLineaComanda = New Global.System.Data.DataColumn("IdLineaComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLineaComanda)
            Me.columnLinea_Suplemento = New Global.System.Data.DataColumn("Linea_Suplemento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Suplemento)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdLineaComanda, Me.columnLinea_Suplemento, Me.columnLinea}, True))
            Me.columnIdLineaComanda.AllowDBNull = False
            Me.columnLinea_Suplemento.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Public Function NewSuplementosComentariosRow() As SuplementosComentariosRow
            Return CType(Me.NewRow,SuplementosComentariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SuplementosComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SuplementosComentariosRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class ComandasLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComandasLineasRow)

        Private columnIdLinea As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnNum_Comanda As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnNivel As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnAnulado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ComandasLineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLinea
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Num_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Comanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property AnuladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ComandasLineasRow
            Get
                Return CType(Me.Rows(index),ComandasLineasRow)
            End Get
        End Property

        Public Overloads Sub AddComandasLineasRow(ByVal row As ComandasLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandasLineasRow(ByVal Terminal As Decimal, ByVal Num_Comanda As Decimal, ByVal Linea As Decimal, ByVal LineaMenu As Decimal, ByVal NumCambio As Integer, ByVal Nivel As Byte, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Pasado As Boolean, ByVal Anulado As Boolean, ByVal HoraAlta As Date, ByVal MinutosDesdeAltaHastaPasado As Short, ByVal IdLineaSubstituta As Integer, ByVal NumImpresion As Short, ByVal EstadoLinea As Short, ByVal Nivel_LineaSustituta As Byte) As ComandasLineasRow
            Dim rowComandasLineasRow As ComandasLineasRow = CType(Me.NewRow,ComandasLineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Terminal, Num_Comanda, Linea, LineaMenu, NumCambio, Nivel, Unidades, Descripcion, Pasado, Anulado, HoraAlta, MinutosDesdeAltaHastaPasado, IdLineaSubstituta, NumImpresion, EstadoLinea, Nivel_LineaSustituta}
            rowComandasLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandasLineasRow)
            Return rowComandasLineasRow
        End Function

        Public Function FindByIdLinea(ByVal IdLinea As Integer) As ComandasLineasRow
            Return CType(Me.Rows.Find(New Object() {IdLinea}),ComandasLineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComandasLineasDataTable = CType(MyBase.Clone,ComandasLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComandasLineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdLinea = MyBase.Columns("IdLinea")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Comanda = MyBase.Columns("Num_Comanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnAnulado = MyBase.Columns("Anulado")
        End Sub

        Private Sub InitClass()
            Me.columnIdLinea = New Global.System.Data.DataColumn("IdLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLinea)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Comanda = New Global.System.Data.DataColumn("Num_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Comanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            MyBase.Columns.Add("LineaMenu", GetType(Decimal))
            MyBase.Columns.Add("NumCambio", GetType(Integer))
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("Pasado", GetType(Boolean))
            Me.columnAnulado = New Global.System.Data.DataColumn("Anulado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulado)
            MyBase.Columns.Add("HoraAlta", GetType(Date))
            MyBase.Columns.Add("MinutosDesdeAltaHastaPasado", GetType(Short))
            MyBase.Columns.Add("IdLineaSubstituta", GetType(Integer))
            MyBase.Columns.Add("NumImpresion", GetType(Short))
            MyBase.Columns.Add("EstadoLinea", GetType(Short))
            MyBase.Columns.Add("Nivel_LineaSustituta", GetType(Byte))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdLinea}, True))
            Me.columnIdLinea.AutoIncrement = True
            Me.columnIdLinea.AutoIncrementSeed = 1
            Me.columnIdLinea.AutoIncrementStep = 1
            Me.columnIdLinea.AllowDBNull = False
            Me.columnTerminal.AllowDBNull = False
            Me.columnNum_Comanda.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            MyBase.Columns("LineaMenu").AllowDBNull = False
            MyBase.Columns("NumCambio").AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("Pasado").AllowDBNull = False
            Me.columnAnulado.AllowDBNull = False
            MyBase.Columns("HoraAlta").AllowDBNull = False
            MyBase.Columns("MinutosDesdeAltaHastaPasado").AllowDBNull = False
            MyBase.Columns("IdLineaSubstituta").AllowDBNull = False
            MyBase.Columns("NumImpresion").AllowDBNull = False
            MyBase.Columns("EstadoLinea").AllowDBNull = False
            MyBase.Columns("Nivel_LineaSustituta").AllowDBNull = False
        End Sub

        Public Function NewComandasLineasRow() As ComandasLineasRow
            Return CType(Me.NewRow,ComandasLineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComandasLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComandasLineasRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class ComandaNivelesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComandaNivelesRow)

        Private columnTerminal As Global.System.Data.DataColumn
        Private columnNumComanda As Global.System.Data.DataColumn
        Private columnNivel As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ComandaNiveles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property NumComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumComanda
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ComandaNivelesRow
            Get
                Return CType(Me.Rows(index),ComandaNivelesRow)
            End Get
        End Property

        Public Overloads Sub AddComandaNivelesRow(ByVal row As ComandaNivelesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComandaNivelesRow(ByVal Terminal As Decimal, ByVal NumComanda As Decimal, ByVal parentNivelPlatosRowByFK_ComandaNiveles_NivelPlatos As NivelPlatosRow) As ComandaNivelesRow
            Dim rowComandaNivelesRow As ComandaNivelesRow = CType(Me.NewRow,ComandaNivelesRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, NumComanda, Nothing}
            If (Not (parentNivelPlatosRowByFK_ComandaNiveles_NivelPlatos) Is Nothing) Then
                columnValuesArray(2) = parentNivelPlatosRowByFK_ComandaNiveles_NivelPlatos(0)
            End If
            rowComandaNivelesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComandaNivelesRow)
            Return rowComandaNivelesRow
        End Function

        Public Function FindByTerminalNumComandaNivel(ByVal Terminal As Decimal, ByVal NumComanda As Decimal, ByVal Nivel As Byte) As ComandaNivelesRow
            Return CType(Me.Rows.Find(New Object() {Terminal, NumComanda, Nivel}),ComandaNivelesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComandaNivelesDataTable = CType(MyBase.Clone,ComandaNivelesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComandaNivelesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNumComanda = MyBase.Columns("NumComanda")
            Me.columnNivel = MyBase.Columns("Nivel")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNumComanda = New Global.System.Data.DataColumn("NumComanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumComanda)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnNumComanda, Me.columnNivel}, True))
            Me.columnTerminal.AllowDBNull = False
            Me.columnNumComanda.AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComandaNivelesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComandaNivelesRow)
        End Function

    End Class

    Partial Public Class CabeceraComandaDataTable
        Inherits Global.System.Data.TypedTableBase(Of CabeceraComandaRow)


        Public Sub New()
            MyBase.New
            Me.TableName = "CabeceraComanda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Num_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Comanda
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property NumeroReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroReferencia
            End Get
        End Property

        Public ReadOnly Property NombreSalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreSalon
            End Get
        End Property

        Public ReadOnly Property NombreEmpleadoAperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmpleadoApertura
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Tipo_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comanda
            End Get
        End Property

        Public ReadOnly Property HoraAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraAlta
            End Get
        End Property

        Public ReadOnly Property SuTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuTurno
            End Get
        End Property

        Public ReadOnly Property HoraModificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraModificacion
            End Get
        End Property

        Public ReadOnly Property CodEmpleadoAperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEmpleadoApertura
            End Get
        End Property

        Public ReadOnly Property CodEmpleadoUltimoEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEmpleadoUltimoEnvio
            End Get
        End Property

        Public ReadOnly Property NombreEmpleadoUltimoEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmpleadoUltimoEnvio
            End Get
        End Property

        Public ReadOnly Property IdVendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdVending
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CabeceraComandaRow
            Get
                Return CType(Me.Rows(index),CabeceraComandaRow)
            End Get
        End Property

        Public Event CabeceraComandaRowChanging As CabeceraComandaRowChangeEventHandler

        Public Event CabeceraComandaRowChanged As CabeceraComandaRowChangeEventHandler

        Public Event CabeceraComandaRowDeleting As CabeceraComandaRowChangeEventHandler

        Public Event CabeceraComandaRowDeleted As CabeceraComandaRowChangeEventHandler

        Public Overloads Sub AddCabeceraComandaRow(ByVal row As CabeceraComandaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCabeceraComandaRow(ByVal Terminal As Decimal, ByVal Num_Comanda As Decimal, ByVal Salon_Barra As Decimal, ByVal NumeroReferencia As Decimal, ByVal NombreSalon As String, ByVal NombreEmpleadoApertura As String, ByVal Comensales As Short, ByVal Tipo_Comanda As Byte, ByVal HoraAlta As Date, ByVal SuTurno As Short, ByVal HoraModificacion As Date, ByVal CodEmpleadoApertura As Decimal, ByVal CodEmpleadoUltimoEnvio As Decimal, ByVal NombreEmpleadoUltimoEnvio As String, ByVal IdVending As Decimal) As CabeceraComandaRow
            Dim rowCabeceraComandaRow As CabeceraComandaRow = CType(Me.NewRow,CabeceraComandaRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Num_Comanda, Salon_Barra, NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, Tipo_Comanda, HoraAlta, SuTurno, HoraModificacion, CodEmpleadoApertura, CodEmpleadoUltimoEnvio, NombreEmpleadoUltimoEnvio, IdVending}
            rowCabeceraComandaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCabeceraComandaRow)
            Return rowCabeceraComandaRow
        End Function

        Public Function FindByTerminalNum_Comanda(ByVal Terminal As Decimal, ByVal Num_Comanda As Decimal) As CabeceraComandaRow
            Return CType(Me.Rows.Find(New Object() {Terminal, Num_Comanda}),CabeceraComandaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CabeceraComandaDataTable = CType(MyBase.Clone,CabeceraComandaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CabeceraComandaDataTable()
        End Function

    End Class

    Partial Public Class NivelPlatosDataTable
        Inherits Global.System.Data.TypedTableBase(Of NivelPlatosRow)


        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NivelPlatosRowDeleted(Me, New NivelPlatosRowChangeEvent(CType(e.Row,NivelPlatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NivelPlatosRowDeleting(Me, New NivelPlatosRowChangeEvent(CType(e.Row,NivelPlatosRow), e.Action))
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class VistaResumenDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaResumenRow)

        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaResumen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaResumenRow
            Get
                Return CType(Me.Rows(index),VistaResumenRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaResumenDataTable = CType(MyBase.Clone,VistaResumenDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaResumenDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
        End Sub

        Private Sub InitClass()
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDescripcion}, True))
            Me.columnDescripcion.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaResumenRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaResumenRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class LineasPackDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineasPackRow)

        Private columnIdLineaComanda As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "LineasPack"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdLineaComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLineaComanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LineasPackRow
            Get
                Return CType(Me.Rows(index),LineasPackRow)
            End Get
        End Property

        Public Overloads Sub AddLineasPackRow(ByVal row As LineasPackRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineasPackRow(ByVal parentComandasLineasRowByFK_LineasPack_ComandasLineas As ComandasLineasRow, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As LineasPackRow
            Dim rowLineasPackRow As LineasPackRow = CType(Me.NewRow,LineasPackRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, Unidades, Descripcion}
            If (Not (parentComandasLineasRowByFK_LineasPack_ComandasLineas) Is Nothing) Then
                columnValuesArray(0) = parentComandasLineasRowByFK_LineasPack_ComandasLineas(0)
            End If
            rowLineasPackRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineasPackRow)
            Return rowLineasPackRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineasPackDataTable = CType(MyBase.Clone,LineasPackDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineasPackDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdLineaComanda = MyBase.Columns("IdLineaComanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdLineaComanda = New Global.System.Data.DataColumn("IdLineaComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLineaComanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdLineaComanda, Me.columnLinea}, True))
            Me.columnIdLineaComanda.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Public Function NewLineasPackRow() As LineasPackRow
            Return CType(Me.NewRow,LineasPackRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineasPackRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineasPackRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class SuplementosPackDataTable
        Inherits Global.System.Data.TypedTableBase(Of SuplementosPackRow)

        Private columnIdLineaComanda As Global.System.Data.DataColumn
        Private columnLinea_Pack As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SuplementosPack"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdLineaComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLineaComanda
            End Get
        End Property

        Public ReadOnly Property Linea_PackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea_Pack
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SuplementosPackRow
            Get
                Return CType(Me.Rows(index),SuplementosPackRow)
            End Get
        End Property

        Public Overloads Sub AddSuplementosPackRow(ByVal row As SuplementosPackRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSuplementosPackRow(ByVal IdLineaComanda As Integer, ByVal Linea_Pack As Decimal, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As SuplementosPackRow
            Dim rowSuplementosPackRow As SuplementosPackRow = CType(Me.NewRow,SuplementosPackRow)
            Dim columnValuesArray() As Object = New Object() {IdLineaComanda, Linea_Pack, Linea, Unidades, Descripcion}
            rowSuplementosPackRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSuplementosPackRow)
            Return rowSuplementosPackRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SuplementosPackDataTable = CType(MyBase.Clone,SuplementosPackDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SuplementosPackDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdLineaComanda = MyBase.Columns("IdLineaComanda")
            Me.columnLinea_Pack = MyBase.Columns("Linea_Pack")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdLineaComanda = New Global.System.Data.DataColumn("IdLineaComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLineaComanda)
            Me.columnLinea_Pack = New Global.System.Data.DataColumn("Linea_Pack", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea_Pack)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdLineaComanda, Me.columnLinea_Pack, Me.columnLinea}, True))
            Me.columnIdLineaComanda.AllowDBNull = False
            Me.columnLinea_Pack.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Public Function NewSuplementosPackRow() As SuplementosPackRow
            Return CType(Me.NewRow,SuplementosPackRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SuplementosPackRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SuplementosPackRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class LineasTraspasosDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineasTraspasosRow)

        Private columnIdLineaComanda As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnTipoMovimiento As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "LineasTraspasos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property IdLineaComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLineaComanda
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property TipoMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMovimiento
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LineasTraspasosRow
            Get
                Return CType(Me.Rows(index),LineasTraspasosRow)
            End Get
        End Property

        Public Overloads Sub AddLineasTraspasosRow(ByVal row As LineasTraspasosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineasTraspasosRow(ByVal parentComandasLineasRowByFK_LineasTraspasos_ComandasLineas As ComandasLineasRow, ByVal Linea As Integer, ByVal NumReferenciaMesa As Integer, ByVal NumSalon As Integer, ByVal Descripcion As String, ByVal NumeroComandaCocina As Integer, ByVal TipoMovimiento As Short) As LineasTraspasosRow
            Dim rowLineasTraspasosRow As LineasTraspasosRow = CType(Me.NewRow,LineasTraspasosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, NumReferenciaMesa, NumSalon, Descripcion, NumeroComandaCocina, TipoMovimiento}
            If (Not (parentComandasLineasRowByFK_LineasTraspasos_ComandasLineas) Is Nothing) Then
                columnValuesArray(0) = parentComandasLineasRowByFK_LineasTraspasos_ComandasLineas(0)
            End If
            rowLineasTraspasosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineasTraspasosRow)
            Return rowLineasTraspasosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineasTraspasosDataTable = CType(MyBase.Clone,LineasTraspasosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineasTraspasosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdLineaComanda = MyBase.Columns("IdLineaComanda")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
        End Sub

        Private Sub InitClass()
            Me.columnIdLineaComanda = New Global.System.Data.DataColumn("IdLineaComanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLineaComanda)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            MyBase.Columns.Add("NumReferenciaMesa", GetType(Integer))
            MyBase.Columns.Add("NumSalon", GetType(Integer))
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("NumeroComandaCocina", GetType(Integer))
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdLineaComanda, Me.columnLinea}, True))
            Me.columnIdLineaComanda.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            MyBase.Columns("NumReferenciaMesa").AllowDBNull = False
            MyBase.Columns("NumSalon").AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("NumeroComandaCocina").AllowDBNull = False
            Me.columnTipoMovimiento.AllowDBNull = False
        End Sub

        Public Function NewLineasTraspasosRow() As LineasTraspasosRow
            Return CType(Me.NewRow,LineasTraspasosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineasTraspasosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineasTraspasosRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class VistaResumenPlatosDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaResumenPlatosDetalleRow)

        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnSumUnidades As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaResumenPlatosDetalle"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property SumUnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumUnidades
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaResumenPlatosDetalleRow
            Get
                Return CType(Me.Rows(index),VistaResumenPlatosDetalleRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaResumenPlatosDetalleDataTable = CType(MyBase.Clone,VistaResumenPlatosDetalleDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaResumenPlatosDetalleDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSumUnidades = MyBase.Columns("SumUnidades")
        End Sub

        Private Sub InitClass()
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnSumUnidades = New Global.System.Data.DataColumn("SumUnidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumUnidades)
            Me.columnDescripcion.AllowDBNull = False
            Me.columnSumUnidades.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaResumenPlatosDetalleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaResumenPlatosDetalleRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class AvisoDeComandaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AvisoDeComandaRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnSalon_Barra As Global.System.Data.DataColumn
        Private columnTipo As Global.System.Data.DataColumn
        Private columnCodEmpleado As Global.System.Data.DataColumn
        Private columnMensaje As Global.System.Data.DataColumn
        Private columnLeido As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AvisoDeComanda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property CodEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEmpleado
            End Get
        End Property

        Public ReadOnly Property MensajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensaje
            End Get
        End Property

        Public ReadOnly Property LeidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeido
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AvisoDeComandaRow
            Get
                Return CType(Me.Rows(index),AvisoDeComandaRow)
            End Get
        End Property

        Public Event AvisoDeComandaRowChanged As AvisoDeComandaRowChangeEventHandler

        Public Overloads Sub AddAvisoDeComandaRow(ByVal row As AvisoDeComandaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAvisoDeComandaRow(ByVal Terminal As Decimal, ByVal NumComanda As Decimal, ByVal Salon_Barra As Decimal, ByVal NumeroReferencia As Integer, ByVal Tipo As Integer, ByVal DescripcionTipo As String, ByVal NombreSalon As String, ByVal CodEmpleado As Integer, ByVal NombreEmpleado As String, ByVal HoraAlta As Date, ByVal Mensaje As String, ByVal Leido As Boolean) As AvisoDeComandaRow
            Dim rowAvisoDeComandaRow As AvisoDeComandaRow = CType(Me.NewRow,AvisoDeComandaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Terminal, NumComanda, Salon_Barra, NumeroReferencia, Tipo, DescripcionTipo, NombreSalon, CodEmpleado, NombreEmpleado, HoraAlta, Mensaje, Leido}
            rowAvisoDeComandaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAvisoDeComandaRow)
            Return rowAvisoDeComandaRow
        End Function

        Public Function FindByid(ByVal id As Integer) As AvisoDeComandaRow
            Return CType(Me.Rows.Find(New Object() {id}),AvisoDeComandaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AvisoDeComandaDataTable = CType(MyBase.Clone,AvisoDeComandaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AvisoDeComandaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCodEmpleado = MyBase.Columns("CodEmpleado")
            Me.columnMensaje = MyBase.Columns("Mensaje")
            Me.columnLeido = MyBase.Columns("Leido")
        End Sub

        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            MyBase.Columns.Add("NumComanda", GetType(Decimal))
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            MyBase.Columns.Add("NumeroReferencia", GetType(Integer))
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            MyBase.Columns.Add("DescripcionTipo", GetType(String))
            MyBase.Columns.Add("NombreSalon", GetType(String))
            Me.columnCodEmpleado = New Global.System.Data.DataColumn("CodEmpleado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEmpleado)
            MyBase.Columns.Add("NombreEmpleado", GetType(String))
            MyBase.Columns.Add("HoraAlta", GetType(Date))
            Me.columnMensaje = New Global.System.Data.DataColumn("Mensaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensaje)
            Me.columnLeido = New Global.System.Data.DataColumn("Leido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeido)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, True))
            Me.columnid.AutoIncrement = True
            Me.columnid.AutoIncrementSeed = 1
            Me.columnid.AutoIncrementStep = 1
            Me.columnid.AllowDBNull = False
            Me.columnTerminal.AllowDBNull = False
            MyBase.Columns("NumComanda").AllowDBNull = False
            Me.columnSalon_Barra.AllowDBNull = False
            MyBase.Columns("NumeroReferencia").AllowDBNull = False
            Me.columnTipo.AllowDBNull = False
            MyBase.Columns("DescripcionTipo").AllowDBNull = False
            MyBase.Columns("NombreSalon").AllowDBNull = False
            Me.columnCodEmpleado.AllowDBNull = False
            MyBase.Columns("NombreEmpleado").AllowDBNull = False
            MyBase.Columns("HoraAlta").AllowDBNull = False
            Me.columnMensaje.AllowDBNull = False
            Me.columnLeido.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AvisoDeComandaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AvisoDeComandaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AvisoDeComandaRowChanged(Me, New AvisoDeComandaRowChangeEvent(CType(e.Row,AvisoDeComandaRow), e.Action))
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class AvisoDeLineaComandaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AvisoDeLineaComandaRow)

        Private columnMensaje As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AvisoDeLineaComanda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property MensajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensaje
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AvisoDeLineaComandaRow
            Get
                Return CType(Me.Rows(index),AvisoDeLineaComandaRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AvisoDeLineaComandaDataTable = CType(MyBase.Clone,AvisoDeLineaComandaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AvisoDeLineaComandaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnMensaje = MyBase.Columns("Mensaje")
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add("IdLinea", GetType(Integer))
            Me.columnMensaje = New Global.System.Data.DataColumn("Mensaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensaje)
            MyBase.Columns("IdLinea").AllowDBNull = False
            Me.columnMensaje.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AvisoDeLineaComandaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AvisoDeLineaComandaRow)
        End Function

    End Class

    Partial Public Class LineasComentariosRow
        Inherits Global.System.Data.DataRow

        Private tableLineasComentarios As LineasComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineasComentarios = CType(Me.Table,LineasComentariosDataTable)
        End Sub

        Public Property IdLineaComanda() As Integer
            Get
                Return CType(Me(Me.tableLineasComentarios.IdLineaComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableLineasComentarios.IdLineaComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableLineasComentarios.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineasComentarios.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableLineasComentarios.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineasComentarios.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableLineasComentarios.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableLineasComentarios.DescripcionColumn) = value
            End Set
        End Property

        Public Property ComandasLineasRow() As ComandasLineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LineasComentarios_ComandasLineas")),ComandasLineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LineasComentarios_ComandasLineas"))
            End Set
        End Property

    End Class

    Partial Public Class LineasFastFoodRow
        Inherits Global.System.Data.DataRow

        Private tableLineasFastFood As LineasFastFoodDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineasFastFood = CType(Me.Table,LineasFastFoodDataTable)
        End Sub

        Public Property IdLineaComanda() As Integer
            Get
                Return CType(Me(Me.tableLineasFastFood.IdLineaComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableLineasFastFood.IdLineaComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableLineasFastFood.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineasFastFood.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableLineasFastFood.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineasFastFood.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableLineasFastFood.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableLineasFastFood.DescripcionColumn) = value
            End Set
        End Property

        Public Property Destacar() As Boolean
            Get
                Return CType(Me("Destacar"),Boolean)
            End Get
            Set
                Me("Destacar") = value
            End Set
        End Property

        Public Property ComandasLineasRow() As ComandasLineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LineasFastFood_ComandasLineas")),ComandasLineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LineasFastFood_ComandasLineas"))
            End Set
        End Property

    End Class

    Partial Public Class LineasSuplementosRow
        Inherits Global.System.Data.DataRow

        Private tableLineasSuplementos As LineasSuplementosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineasSuplementos = CType(Me.Table,LineasSuplementosDataTable)
        End Sub

        Public Property IdLineaComanda() As Integer
            Get
                Return CType(Me(Me.tableLineasSuplementos.IdLineaComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableLineasSuplementos.IdLineaComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableLineasSuplementos.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineasSuplementos.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableLineasSuplementos.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineasSuplementos.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableLineasSuplementos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableLineasSuplementos.DescripcionColumn) = value
            End Set
        End Property

        Public Property ComandasLineasRow() As ComandasLineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LineasSuplementos_ComandasLineas")),ComandasLineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LineasSuplementos_ComandasLineas"))
            End Set
        End Property

    End Class

    Partial Public Class SuplementosComentariosRow
        Inherits Global.System.Data.DataRow

        Private tableSuplementosComentarios As SuplementosComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSuplementosComentarios = CType(Me.Table,SuplementosComentariosDataTable)
        End Sub

        Public Property IdLineaComanda() As Integer
            Get
                Return CType(Me(Me.tableSuplementosComentarios.IdLineaComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableSuplementosComentarios.IdLineaComandaColumn) = value
            End Set
        End Property

        Public Property Linea_Suplemento() As Decimal
            Get
                Return CType(Me(Me.tableSuplementosComentarios.Linea_SuplementoColumn),Decimal)
            End Get
            Set
                Me(Me.tableSuplementosComentarios.Linea_SuplementoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableSuplementosComentarios.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableSuplementosComentarios.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableSuplementosComentarios.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSuplementosComentarios.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableSuplementosComentarios.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableSuplementosComentarios.DescripcionColumn) = value
            End Set
        End Property

        Public Property LineasSuplementosRow() As LineasSuplementosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SuplementosComentarios_LineasSuplementos")),LineasSuplementosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SuplementosComentarios_LineasSuplementos"))
            End Set
        End Property

    End Class

    Partial Public Class ComandasLineasRow
        Inherits Global.System.Data.DataRow

        Private tableComandasLineas As ComandasLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandasLineas = CType(Me.Table,ComandasLineasDataTable)
        End Sub

        Public Property IdLinea() As Integer
            Get
                Return CType(Me(Me.tableComandasLineas.IdLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableComandasLineas.IdLineaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableComandasLineas.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableComandasLineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Comanda() As Decimal
            Get
                Return CType(Me(Me.tableComandasLineas.Num_ComandaColumn),Decimal)
            End Get
            Set
                Me(Me.tableComandasLineas.Num_ComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableComandasLineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableComandasLineas.LineaColumn) = value
            End Set
        End Property

        Public Property LineaMenu() As Decimal
            Get
                Return CType(Me("LineaMenu"),Decimal)
            End Get
            Set
                Me("LineaMenu") = value
            End Set
        End Property

        Public Property NumCambio() As Integer
            Get
                Return CType(Me("NumCambio"),Integer)
            End Get
            Set
                Me("NumCambio") = value
            End Set
        End Property

        Public Property Nivel() As Byte
            Get
                Return CType(Me(Me.tableComandasLineas.NivelColumn),Byte)
            End Get
            Set
                Me(Me.tableComandasLineas.NivelColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableComandasLineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableComandasLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableComandasLineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableComandasLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Pasado() As Boolean
            Get
                Return CType(Me("Pasado"),Boolean)
            End Get
            Set
                Me("Pasado") = value
            End Set
        End Property

        Public Property Anulado() As Boolean
            Get
                Return CType(Me(Me.tableComandasLineas.AnuladoColumn),Boolean)
            End Get
            Set
                Me(Me.tableComandasLineas.AnuladoColumn) = value
            End Set
        End Property

        Public Property HoraAlta() As Date
            Get
                Return CType(Me("HoraAlta"),Date)
            End Get
            Set
                Me("HoraAlta") = value
            End Set
        End Property

        Public Property MinutosDesdeAltaHastaPasado() As Short
            Get
                Return CType(Me("MinutosDesdeAltaHastaPasado"),Short)
            End Get
            Set
                Me("MinutosDesdeAltaHastaPasado") = value
            End Set
        End Property

        Public Property IdLineaSubstituta() As Integer
            Get
                Return CType(Me("IdLineaSubstituta"),Integer)
            End Get
            Set
                Me("IdLineaSubstituta") = value
            End Set
        End Property

        Public Property NumImpresion() As Short
            Get
                Return CType(Me("NumImpresion"),Short)
            End Get
            Set
                Me("NumImpresion") = value
            End Set
        End Property

        Public Property EstadoLinea() As Short
            Get
                Return CType(Me("EstadoLinea"),Short)
            End Get
            Set
                Me("EstadoLinea") = value
            End Set
        End Property

        Public Property Nivel_LineaSustituta() As Byte
            Get
                Return CType(Me("Nivel_LineaSustituta"),Byte)
            End Get
            Set
                Me("Nivel_LineaSustituta") = value
            End Set
        End Property

        Public Property ComandaNivelesRow() As ComandaNivelesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ComandasLineas_CN")),ComandaNivelesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ComandasLineas_CN"))
            End Set
        End Property

        Public Function GetLineasComentariosRows() As LineasComentariosRow()
            If (Me.Table.ChildRelations("FK_LineasComentarios_ComandasLineas") Is Nothing) Then
                Return New LineasComentariosRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_LineasComentarios_ComandasLineas")),LineasComentariosRow())
            End If
        End Function

    End Class

    Partial Public Class ComandaNivelesRow
        Inherits Global.System.Data.DataRow

        Private tableComandaNiveles As ComandaNivelesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComandaNiveles = CType(Me.Table,ComandaNivelesDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableComandaNiveles.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableComandaNiveles.TerminalColumn) = value
            End Set
        End Property

        Public Property NumComanda() As Decimal
            Get
                Return CType(Me(Me.tableComandaNiveles.NumComandaColumn),Decimal)
            End Get
            Set
                Me(Me.tableComandaNiveles.NumComandaColumn) = value
            End Set
        End Property

        Public Property Nivel() As Byte
            Get
                Return CType(Me(Me.tableComandaNiveles.NivelColumn),Byte)
            End Get
            Set
                Me(Me.tableComandaNiveles.NivelColumn) = value
            End Set
        End Property

        Public Property CabeceraComandaRow() As CabeceraComandaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ComandaNiveles_CabeceraComanda")),CabeceraComandaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ComandaNiveles_CabeceraComanda"))
            End Set
        End Property

        Public Property NivelPlatosRow() As NivelPlatosRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ComandaNiveles_NivelPlatos")),NivelPlatosRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ComandaNiveles_NivelPlatos"))
            End Set
        End Property

    End Class

    Partial Public Class CabeceraComandaRow
        Inherits Global.System.Data.DataRow

        Private tableCabeceraComanda As CabeceraComandaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCabeceraComanda = CType(Me.Table,CabeceraComandaDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableCabeceraComanda.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabeceraComanda.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Comanda() As Decimal
            Get
                Return CType(Me(Me.tableCabeceraComanda.Num_ComandaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabeceraComanda.Num_ComandaColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Return CType(Me(Me.tableCabeceraComanda.Salon_BarraColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabeceraComanda.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property NumeroReferencia() As Decimal
            Get
                Return CType(Me(Me.tableCabeceraComanda.NumeroReferenciaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabeceraComanda.NumeroReferenciaColumn) = value
            End Set
        End Property

        Public Property NombreSalon() As String
            Get
                Return CType(Me(Me.tableCabeceraComanda.NombreSalonColumn),String)
            End Get
            Set
                Me(Me.tableCabeceraComanda.NombreSalonColumn) = value
            End Set
        End Property

        Public Property NombreEmpleadoApertura() As String
            Get
                Return CType(Me(Me.tableCabeceraComanda.NombreEmpleadoAperturaColumn),String)
            End Get
            Set
                Me(Me.tableCabeceraComanda.NombreEmpleadoAperturaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Short
            Get
                Return CType(Me(Me.tableCabeceraComanda.ComensalesColumn),Short)
            End Get
            Set
                Me(Me.tableCabeceraComanda.ComensalesColumn) = value
            End Set
        End Property

        Public Property Tipo_Comanda() As Byte
            Get
                Return CType(Me(Me.tableCabeceraComanda.Tipo_ComandaColumn),Byte)
            End Get
            Set
                Me(Me.tableCabeceraComanda.Tipo_ComandaColumn) = value
            End Set
        End Property

        Public Property HoraAlta() As Date
            Get
                Return CType(Me(Me.tableCabeceraComanda.HoraAltaColumn),Date)
            End Get
            Set
                Me(Me.tableCabeceraComanda.HoraAltaColumn) = value
            End Set
        End Property

        Public Property SuTurno() As Short
            Get
                Return CType(Me(Me.tableCabeceraComanda.SuTurnoColumn),Short)
            End Get
            Set
                Me(Me.tableCabeceraComanda.SuTurnoColumn) = value
            End Set
        End Property

        Public Property HoraModificacion() As Date
            Get
                Return CType(Me(Me.tableCabeceraComanda.HoraModificacionColumn),Date)
            End Get
            Set
                Me(Me.tableCabeceraComanda.HoraModificacionColumn) = value
            End Set
        End Property

        Public Property CodEmpleadoApertura() As Decimal
            Get
                Return CType(Me(Me.tableCabeceraComanda.CodEmpleadoAperturaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabeceraComanda.CodEmpleadoAperturaColumn) = value
            End Set
        End Property

        Public Property CodEmpleadoUltimoEnvio() As Decimal
            Get
                Return CType(Me(Me.tableCabeceraComanda.CodEmpleadoUltimoEnvioColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabeceraComanda.CodEmpleadoUltimoEnvioColumn) = value
            End Set
        End Property

        Public Property NombreEmpleadoUltimoEnvio() As String
            Get
                Return CType(Me(Me.tableCabeceraComanda.NombreEmpleadoUltimoEnvioColumn),String)
            End Get
            Set
                Me(Me.tableCabeceraComanda.NombreEmpleadoUltimoEnvioColumn) = value
            End Set
        End Property

        Public Property IdVending() As Decimal
            Get
                Return CType(Me(Me.tableCabeceraComanda.IdVendingColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabeceraComanda.IdVendingColumn) = value
            End Set
        End Property

    End Class

    Public Class CabeceraComandaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CabeceraComandaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CabeceraComandaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CabeceraComandaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class NivelPlatosRow
        Inherits Global.System.Data.DataRow

        Private tableNivelPlatos As NivelPlatosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNivelPlatos = CType(Me.Table,NivelPlatosDataTable)
        End Sub

        Public Property Codigo() As Byte
            Get
                Return CType(Me(Me.tableNivelPlatos.CodigoColumn),Byte)
            End Get
            Set
                Me(Me.tableNivelPlatos.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableNivelPlatos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableNivelPlatos.DescripcionColumn) = value
            End Set
        End Property

        Public Property ColorFondo() As Integer
            Get
                Return CType(Me(Me.tableNivelPlatos.ColorFondoColumn),Integer)
            End Get
            Set
                Me(Me.tableNivelPlatos.ColorFondoColumn) = value
            End Set
        End Property

        Public Property ColorLetra() As Integer
            Get
                Return CType(Me(Me.tableNivelPlatos.ColorLetraColumn),Integer)
            End Get
            Set
                Me(Me.tableNivelPlatos.ColorLetraColumn) = value
            End Set
        End Property

    End Class

    Public Class NivelPlatosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NivelPlatosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NivelPlatosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NivelPlatosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class VistaResumenRow
        Inherits Global.System.Data.DataRow

        Private tableVistaResumen As VistaResumenDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaResumen = CType(Me.Table,VistaResumenDataTable)
        End Sub

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableVistaResumen.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableVistaResumen.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableVistaResumen.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaResumen.UnidadesColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class LineasPackRow
        Inherits Global.System.Data.DataRow

        Private tableLineasPack As LineasPackDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineasPack = CType(Me.Table,LineasPackDataTable)
        End Sub

        Public Property IdLineaComanda() As Integer
            Get
                Return CType(Me(Me.tableLineasPack.IdLineaComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableLineasPack.IdLineaComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableLineasPack.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineasPack.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableLineasPack.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineasPack.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableLineasPack.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableLineasPack.DescripcionColumn) = value
            End Set
        End Property

        Public Property ComandasLineasRow() As ComandasLineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LineasPack_ComandasLineas")),ComandasLineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LineasPack_ComandasLineas"))
            End Set
        End Property

    End Class

    Partial Public Class SuplementosPackRow
        Inherits Global.System.Data.DataRow

        Private tableSuplementosPack As SuplementosPackDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSuplementosPack = CType(Me.Table,SuplementosPackDataTable)
        End Sub

        Public Property IdLineaComanda() As Integer
            Get
                Return CType(Me(Me.tableSuplementosPack.IdLineaComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableSuplementosPack.IdLineaComandaColumn) = value
            End Set
        End Property

        Public Property Linea_Pack() As Decimal
            Get
                Return CType(Me(Me.tableSuplementosPack.Linea_PackColumn),Decimal)
            End Get
            Set
                Me(Me.tableSuplementosPack.Linea_PackColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableSuplementosPack.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableSuplementosPack.LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableSuplementosPack.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSuplementosPack.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableSuplementosPack.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableSuplementosPack.DescripcionColumn) = value
            End Set
        End Property

        Public Property LineasPackRow() As LineasPackRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_SuplementosPack_LineasPack")),LineasPackRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_SuplementosPack_LineasPack"))
            End Set
        End Property

    End Class

    Partial Public Class LineasTraspasosRow
        Inherits Global.System.Data.DataRow

        Private tableLineasTraspasos As LineasTraspasosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineasTraspasos = CType(Me.Table,LineasTraspasosDataTable)
        End Sub

        Public Property IdLineaComanda() As Integer
            Get
                Return CType(Me(Me.tableLineasTraspasos.IdLineaComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableLineasTraspasos.IdLineaComandaColumn) = value
            End Set
        End Property

        Public Property Linea() As Integer
            Get
                Return CType(Me(Me.tableLineasTraspasos.LineaColumn),Integer)
            End Get
            Set
                Me(Me.tableLineasTraspasos.LineaColumn) = value
            End Set
        End Property

        Public Property NumReferenciaMesa() As Integer
            Get
                Return CType(Me("NumReferenciaMesa"),Integer)
            End Get
            Set
                Me("NumReferenciaMesa") = value
            End Set
        End Property

        Public Property NumSalon() As Integer
            Get
                Return CType(Me("NumSalon"),Integer)
            End Get
            Set
                Me("NumSalon") = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableLineasTraspasos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableLineasTraspasos.DescripcionColumn) = value
            End Set
        End Property

        Public Property NumeroComandaCocina() As Integer
            Get
                Return CType(Me("NumeroComandaCocina"),Integer)
            End Get
            Set
                Me("NumeroComandaCocina") = value
            End Set
        End Property

        Public Property TipoMovimiento() As Short
            Get
                Return CType(Me(Me.tableLineasTraspasos.TipoMovimientoColumn),Short)
            End Get
            Set
                Me(Me.tableLineasTraspasos.TipoMovimientoColumn) = value
            End Set
        End Property

        Public Property ComandasLineasRow() As ComandasLineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_LineasTraspasos_ComandasLineas")),ComandasLineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_LineasTraspasos_ComandasLineas"))
            End Set
        End Property

    End Class

    Partial Public Class VistaResumenPlatosDetalleRow
        Inherits Global.System.Data.DataRow

        Private tableVistaResumenPlatosDetalle As VistaResumenPlatosDetalleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaResumenPlatosDetalle = CType(Me.Table,VistaResumenPlatosDetalleDataTable)
        End Sub

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableVistaResumenPlatosDetalle.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableVistaResumenPlatosDetalle.DescripcionColumn) = value
            End Set
        End Property

        Public Property SumUnidades() As Decimal
            Get
                Return CType(Me(Me.tableVistaResumenPlatosDetalle.SumUnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableVistaResumenPlatosDetalle.SumUnidadesColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class AvisoDeComandaRow
        Inherits Global.System.Data.DataRow

        Private tableAvisoDeComanda As AvisoDeComandaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAvisoDeComanda = CType(Me.Table,AvisoDeComandaDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableAvisoDeComanda.idColumn),Integer)
            End Get
            Set
                Me(Me.tableAvisoDeComanda.idColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableAvisoDeComanda.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAvisoDeComanda.TerminalColumn) = value
            End Set
        End Property

        Public Property NumComanda() As Decimal
            Get
                Return CType(Me("NumComanda"),Decimal)
            End Get
            Set
                Me("NumComanda") = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Return CType(Me(Me.tableAvisoDeComanda.Salon_BarraColumn),Decimal)
            End Get
            Set
                Me(Me.tableAvisoDeComanda.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property NumeroReferencia() As Integer
            Get
                Return CType(Me("NumeroReferencia"),Integer)
            End Get
            Set
                Me("NumeroReferencia") = value
            End Set
        End Property

        Public Property Tipo() As Integer
            Get
                Return CType(Me(Me.tableAvisoDeComanda.TipoColumn),Integer)
            End Get
            Set
                Me(Me.tableAvisoDeComanda.TipoColumn) = value
            End Set
        End Property

        Public Property DescripcionTipo() As String
            Get
                Return CType(Me("DescripcionTipo"),String)
            End Get
            Set
                Me("DescripcionTipo") = value
            End Set
        End Property

        Public Property NombreSalon() As String
            Get
                Return CType(Me("NombreSalon"),String)
            End Get
            Set
                Me("NombreSalon") = value
            End Set
        End Property

        Public Property CodEmpleado() As Integer
            Get
                Return CType(Me(Me.tableAvisoDeComanda.CodEmpleadoColumn),Integer)
            End Get
            Set
                Me(Me.tableAvisoDeComanda.CodEmpleadoColumn) = value
            End Set
        End Property

        Public Property NombreEmpleado() As String
            Get
                Return CType(Me("NombreEmpleado"),String)
            End Get
            Set
                Me("NombreEmpleado") = value
            End Set
        End Property

        Public Property HoraAlta() As Date
            Get
                Return CType(Me("HoraAlta"),Date)
            End Get
            Set
                Me("HoraAlta") = value
            End Set
        End Property

        Public Property Mensaje() As String
            Get
                Return CType(Me(Me.tableAvisoDeComanda.MensajeColumn),String)
            End Get
            Set
                Me(Me.tableAvisoDeComanda.MensajeColumn) = value
            End Set
        End Property

        Public Property Leido() As Boolean
            Get
                Return CType(Me(Me.tableAvisoDeComanda.LeidoColumn),Boolean)
            End Get
            Set
                Me(Me.tableAvisoDeComanda.LeidoColumn) = value
            End Set
        End Property

    End Class

    Public Class AvisoDeComandaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AvisoDeComandaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AvisoDeComandaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AvisoDeComandaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class AvisoDeLineaComandaRow
        Inherits Global.System.Data.DataRow

        Private tableAvisoDeLineaComanda As AvisoDeLineaComandaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAvisoDeLineaComanda = CType(Me.Table,AvisoDeLineaComandaDataTable)
        End Sub

        Public Property IdLinea() As Integer
            Get
                Return CType(Me("IdLinea"),Integer)
            End Get
            Set
                Me("IdLinea") = value
            End Set
        End Property

        Public Property Mensaje() As String
            Get
                Return CType(Me(Me.tableAvisoDeLineaComanda.MensajeColumn),String)
            End Get
            Set
                Me(Me.tableAvisoDeLineaComanda.MensajeColumn) = value
            End Set
        End Property

    End Class

End Class

Partial Public Class DsConfigCocina
    Inherits Global.System.Data.DataSet

    Private tableConfiguracionMonitor As ConfiguracionMonitorDataTable
    Private tableNivelPlatos As NivelPlatosDataTable
    Private tableConexiones As ConexionesDataTable
    Private tableDtCoDesc As DtCoDescDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        Me.InitVars(False)
    End Sub

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConfiguracionMonitor() As ConfiguracionMonitorDataTable
        Get
            Return Me.tableConfiguracionMonitor
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NivelPlatos() As NivelPlatosDataTable
        Get
            Return Me.tableNivelPlatos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Conexiones() As ConexionesDataTable
        Get
            Return Me.tableConexiones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCoDesc() As DtCoDescDataTable
        Get
            Return Me.tableDtCoDesc
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigCocina = CType(MyBase.Clone,DsConfigCocina)
        cln.InitVars
        Return cln
    End Function

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfiguracionMonitor = CType(MyBase.Tables("ConfiguracionMonitor"),ConfiguracionMonitorDataTable)
        If (initTable = True) AndAlso (Not (Me.tableConfiguracionMonitor) Is Nothing) Then
            Me.tableConfiguracionMonitor.InitVars
        End If
        Me.tableNivelPlatos = CType(MyBase.Tables("NivelPlatos"),NivelPlatosDataTable)
        If (initTable = True) AndAlso (Not (Me.tableNivelPlatos) Is Nothing) Then
            Me.tableNivelPlatos.InitVars
        End If
        Me.tableConexiones = CType(MyBase.Tables("Conexiones"),ConexionesDataTable)
        If (initTable = True) AndAlso (Not (Me.tableConexiones) Is Nothing) Then
            Me.tableConexiones.InitVars
        End If
        Me.tableDtCoDesc = CType(MyBase.Tables("DtCoDesc"),DtCoDescDataTable)
        If (initTable = True) AndAlso (Not (Me.tableDtCoDesc) Is Nothing) Then
            Me.tableDtCoDesc.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigCocina"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigCocina.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfiguracionMonitor = New ConfiguracionMonitorDataTable()
        MyBase.Tables.Add(Me.tableConfiguracionMonitor)
        Me.tableNivelPlatos = New NivelPlatosDataTable()
        MyBase.Tables.Add(Me.tableNivelPlatos)
        Me.tableConexiones = New ConexionesDataTable()
        MyBase.Tables.Add(Me.tableConexiones)
        Me.tableDtCoDesc = New DtCoDescDataTable()
        MyBase.Tables.Add(Me.tableDtCoDesc)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub NivelPlatosRowChangeEventHandler(ByVal sender As Object, ByVal e As NivelPlatosRowChangeEvent)

    <Global.System.Serializable()>  _
    Partial Public Class ConfiguracionMonitorDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConfiguracionMonitorRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ConfiguracionMonitor"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfiguracionMonitorRow
            Get
                Return CType(Me.Rows(index),ConfiguracionMonitorRow)
            End Get
        End Property

        Public Overloads Sub AddConfiguracionMonitorRow(ByVal row As ConfiguracionMonitorRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfiguracionMonitorRow(ByVal Codigo As Integer, ByVal ComportamientoCambios As Byte, ByVal BorrarMesasFacturadas As Boolean, ByVal OrdenacionComandas As Byte, ByVal RutaSonidoNuevaComanda As String, ByVal RutaSonidoModificacionComanda As String, ByVal MostrarResumen As Boolean, ByVal ExpandirResumen As Boolean, ByVal RutaSonidoAviso As String, ByVal ColorPorNivel As Boolean, ByVal ColorPorNivelEnSublineas As Boolean, ByVal MostrarCabeceraDeNivel As Boolean, ByVal MostrarEmpleadoApertura As Boolean, ByVal TipoNumeracionesVisibles As Integer, ByVal AvisosTPVTipo As Integer, ByVal EstadoLineaCantada As Boolean, ByVal MostrarNoCantadasEnResumen As Boolean, ByVal NumFilasEnPantalla As Integer, ByVal NumColumnasEnPantalla As Integer, ByVal AvisosTPVEmpleado As Integer, ByVal AlReestablecerLinea As Integer, ByVal NombreParaTPV As String, ByVal AutoscrollComandaRemota As Boolean, ByVal ComandaRedondeada As Boolean, ByVal LineasVaciasEnResumen As Boolean, ByVal AutoscrollTipo As Integer, ByVal TipoLineaComandaVisual As Integer, ByVal NivelesMostrados As Integer, ByVal ColorFondoComanda As Integer, ByVal ColorFondoResumen As Integer, ByVal ComandasBarra_MonitorEntregas As Boolean, ByVal ComandasMesas_MonitorEntregas As Boolean, ByVal ComandasSDO_MonitorEntregas As Boolean, ByVal ComportamientoAlServirUltimaLinea As Integer, ByVal IdPantalla As Integer, ByVal EmpleadoDeLaComanda As Integer) As ConfiguracionMonitorRow
            Dim rowConfiguracionMonitorRow As ConfiguracionMonitorRow = CType(Me.NewRow,ConfiguracionMonitorRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, ComportamientoCambios, BorrarMesasFacturadas, OrdenacionComandas, RutaSonidoNuevaComanda, RutaSonidoModificacionComanda, MostrarResumen, ExpandirResumen, RutaSonidoAviso, ColorPorNivel, ColorPorNivelEnSublineas, MostrarCabeceraDeNivel, MostrarEmpleadoApertura, TipoNumeracionesVisibles, AvisosTPVTipo, EstadoLineaCantada, MostrarNoCantadasEnResumen, NumFilasEnPantalla, NumColumnasEnPantalla, AvisosTPVEmpleado, AlReestablecerLinea, NombreParaTPV, AutoscrollComandaRemota, ComandaRedondeada, LineasVaciasEnResumen, AutoscrollTipo, TipoLineaComandaVisual, NivelesMostrados, ColorFondoComanda, ColorFondoResumen, ComandasBarra_MonitorEntregas, ComandasMesas_MonitorEntregas, ComandasSDO_MonitorEntregas, ComportamientoAlServirUltimaLinea, IdPantalla, EmpleadoDeLaComanda}
            rowConfiguracionMonitorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfiguracionMonitorRow)
            Return rowConfiguracionMonitorRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Integer) As ConfiguracionMonitorRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConfiguracionMonitorRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfiguracionMonitorDataTable = CType(MyBase.Clone,ConfiguracionMonitorDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfiguracionMonitorDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            MyBase.Columns.Add("ComportamientoCambios", GetType(Byte))
            MyBase.Columns.Add("BorrarMesasFacturadas", GetType(Boolean))
            MyBase.Columns.Add("OrdenacionComandas", GetType(Byte))
            MyBase.Columns.Add("RutaSonidoNuevaComanda", GetType(String))
            MyBase.Columns.Add("RutaSonidoModificacionComanda", GetType(String))
            MyBase.Columns.Add("MostrarResumen", GetType(Boolean))
            MyBase.Columns.Add("ExpandirResumen", GetType(Boolean))
            MyBase.Columns.Add("RutaSonidoAviso", GetType(String))
            MyBase.Columns.Add("ColorPorNivel", GetType(Boolean))
            MyBase.Columns.Add("ColorPorNivelEnSublineas", GetType(Boolean))
            MyBase.Columns.Add("MostrarCabeceraDeNivel", GetType(Boolean))
            MyBase.Columns.Add("MostrarEmpleadoApertura", GetType(Boolean))
            MyBase.Columns.Add("TipoNumeracionesVisibles", GetType(Integer))
            MyBase.Columns.Add("AvisosTPVTipo", GetType(Integer))
            MyBase.Columns.Add("EstadoLineaCantada", GetType(Boolean))
            MyBase.Columns.Add("MostrarNoCantadasEnResumen", GetType(Boolean))
            MyBase.Columns.Add("NumFilasEnPantalla", GetType(Integer))
            MyBase.Columns.Add("NumColumnasEnPantalla", GetType(Integer))
            MyBase.Columns.Add("AvisosTPVEmpleado", GetType(Integer))
            MyBase.Columns.Add("AlReestablecerLinea", GetType(Integer))
            MyBase.Columns.Add("NombreParaTPV", GetType(String))
            MyBase.Columns.Add("AutoscrollComandaRemota", GetType(Boolean))
            MyBase.Columns.Add("ComandaRedondeada", GetType(Boolean))
            MyBase.Columns.Add("LineasVaciasEnResumen", GetType(Boolean))
            MyBase.Columns.Add("AutoscrollTipo", GetType(Integer))
            MyBase.Columns.Add("TipoLineaComandaVisual", GetType(Integer))
            MyBase.Columns.Add("NivelesMostrados", GetType(Integer))
            MyBase.Columns.Add("ColorFondoComanda", GetType(Integer))
            MyBase.Columns.Add("ColorFondoResumen", GetType(Integer))
            MyBase.Columns.Add("ComandasBarra_MonitorEntregas", GetType(Boolean))
            MyBase.Columns.Add("ComandasMesas_MonitorEntregas", GetType(Boolean))
            MyBase.Columns.Add("ComandasSDO_MonitorEntregas", GetType(Boolean))
            MyBase.Columns.Add("ComportamientoAlServirUltimaLinea", GetType(Integer))
            MyBase.Columns.Add("IdPantalla", GetType(Integer))
            MyBase.Columns.Add("EmpleadoDeLaComanda", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AllowDBNull = False
            MyBase.Columns("ComportamientoCambios").AllowDBNull = False
            MyBase.Columns("BorrarMesasFacturadas").AllowDBNull = False
            MyBase.Columns("OrdenacionComandas").AllowDBNull = False
            MyBase.Columns("RutaSonidoNuevaComanda").AllowDBNull = False
            MyBase.Columns("RutaSonidoModificacionComanda").AllowDBNull = False
            MyBase.Columns("MostrarResumen").AllowDBNull = False
            MyBase.Columns("ExpandirResumen").AllowDBNull = False
            MyBase.Columns("RutaSonidoAviso").AllowDBNull = False
            MyBase.Columns("ColorPorNivel").AllowDBNull = False
            MyBase.Columns("ColorPorNivelEnSublineas").AllowDBNull = False
            MyBase.Columns("MostrarCabeceraDeNivel").AllowDBNull = False
            MyBase.Columns("MostrarEmpleadoApertura").AllowDBNull = False
            MyBase.Columns("TipoNumeracionesVisibles").AllowDBNull = False
            MyBase.Columns("AvisosTPVTipo").AllowDBNull = False
            MyBase.Columns("EstadoLineaCantada").AllowDBNull = False
            MyBase.Columns("MostrarNoCantadasEnResumen").AllowDBNull = False
            MyBase.Columns("NumFilasEnPantalla").AllowDBNull = False
            MyBase.Columns("NumColumnasEnPantalla").AllowDBNull = False
            MyBase.Columns("AvisosTPVEmpleado").AllowDBNull = False
            MyBase.Columns("AlReestablecerLinea").AllowDBNull = False
            MyBase.Columns("NombreParaTPV").AllowDBNull = False
            MyBase.Columns("AutoscrollComandaRemota").AllowDBNull = False
            MyBase.Columns("ComandaRedondeada").AllowDBNull = False
            MyBase.Columns("LineasVaciasEnResumen").AllowDBNull = False
            MyBase.Columns("AutoscrollTipo").AllowDBNull = False
            MyBase.Columns("TipoLineaComandaVisual").AllowDBNull = False
            MyBase.Columns("NivelesMostrados").AllowDBNull = False
            MyBase.Columns("ColorFondoComanda").AllowDBNull = False
            MyBase.Columns("ColorFondoResumen").AllowDBNull = False
            MyBase.Columns("ComandasBarra_MonitorEntregas").AllowDBNull = False
            MyBase.Columns("ComandasMesas_MonitorEntregas").AllowDBNull = False
            MyBase.Columns("ComandasSDO_MonitorEntregas").AllowDBNull = False
            MyBase.Columns("ComportamientoAlServirUltimaLinea").AllowDBNull = False
            MyBase.Columns("IdPantalla").AllowDBNull = False
            MyBase.Columns("EmpleadoDeLaComanda").AllowDBNull = False
        End Sub

        Public Function NewConfiguracionMonitorRow() As ConfiguracionMonitorRow
            Return CType(Me.NewRow,ConfiguracionMonitorRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfiguracionMonitorRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfiguracionMonitorRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class NivelPlatosDataTable
        Inherits Global.System.Data.TypedTableBase(Of NivelPlatosRow)

        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnColorFondo As Global.System.Data.DataColumn
        Private columnColorLetra As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NivelPlatos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ColorFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorFondo
            End Get
        End Property

        Public ReadOnly Property ColorLetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorLetra
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As NivelPlatosRow
            Get
                Return CType(Me.Rows(index),NivelPlatosRow)
            End Get
        End Property

        Public Event NivelPlatosRowChanging As NivelPlatosRowChangeEventHandler

        Public Event NivelPlatosRowChanged As NivelPlatosRowChangeEventHandler

        Public Event NivelPlatosRowDeleting As NivelPlatosRowChangeEventHandler

        Public Event NivelPlatosRowDeleted As NivelPlatosRowChangeEventHandler

        Public Overloads Sub AddNivelPlatosRow(ByVal row As NivelPlatosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddNivelPlatosRow(ByVal Codigo As Byte, ByVal Descripcion As String, ByVal ColorFondo As Integer, ByVal ColorLetra As Integer) As NivelPlatosRow
            Dim rowNivelPlatosRow As NivelPlatosRow = CType(Me.NewRow,NivelPlatosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, ColorFondo, ColorLetra}
            rowNivelPlatosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNivelPlatosRow)
            Return rowNivelPlatosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Byte) As NivelPlatosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),NivelPlatosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NivelPlatosDataTable = CType(MyBase.Clone,NivelPlatosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NivelPlatosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnColorFondo = MyBase.Columns("ColorFondo")
            Me.columnColorLetra = MyBase.Columns("ColorLetra")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnColorFondo = New Global.System.Data.DataColumn("ColorFondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorFondo)
            Me.columnColorLetra = New Global.System.Data.DataColumn("ColorLetra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorLetra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            Me.columnColorFondo.AllowDBNull = False
            Me.columnColorLetra.AllowDBNull = False
        End Sub

        Public Function NewNivelPlatosRow() As NivelPlatosRow
            Return CType(Me.NewRow,NivelPlatosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NivelPlatosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NivelPlatosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NivelPlatosRowChanged(Me, New NivelPlatosRowChangeEvent(CType(e.Row,NivelPlatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NivelPlatosRowChanging(Me, New NivelPlatosRowChangeEvent(CType(e.Row,NivelPlatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NivelPlatosRowDeleted(Me, New NivelPlatosRowChangeEvent(CType(e.Row,NivelPlatosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NivelPlatosRowDeleting(Me, New NivelPlatosRowChangeEvent(CType(e.Row,NivelPlatosRow), e.Action))
        End Sub

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class ConexionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConexionesRow)

        Private columnCodigo As Global.System.Data.DataColumn
        Private columnTipoConexion As Global.System.Data.DataColumn
        Private columnDireccion As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnPuerto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Conexiones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property TipoConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConexion
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConexionesRow
            Get
                Return CType(Me.Rows(index),ConexionesRow)
            End Get
        End Property

        Public Overloads Sub AddConexionesRow(ByVal row As ConexionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConexionesRow(ByVal Codigo As Integer, ByVal TipoConexion As Integer, ByVal Direccion As String, ByVal Descripcion As String, ByVal Puerto As Decimal, ByVal Activa As Boolean) As ConexionesRow
            Dim rowConexionesRow As ConexionesRow = CType(Me.NewRow,ConexionesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, TipoConexion, Direccion, Descripcion, Puerto, Activa}
            rowConexionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConexionesRow)
            Return rowConexionesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Integer) As ConexionesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConexionesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConexionesDataTable = CType(MyBase.Clone,ConexionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConexionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTipoConexion = MyBase.Columns("TipoConexion")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPuerto = MyBase.Columns("Puerto")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTipoConexion = New Global.System.Data.DataColumn("TipoConexion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoConexion)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPuerto = New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto)
            MyBase.Columns.Add("Activa", GetType(Boolean))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AllowDBNull = False
            Me.columnTipoConexion.AllowDBNull = False
            Me.columnDireccion.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            Me.columnPuerto.AllowDBNull = False
            MyBase.Columns("Activa").AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConexionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConexionesRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class DtCoDescDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCoDescRow)

        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCoDesc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtCoDescRow
            Get
                Return CType(Me.Rows(index),DtCoDescRow)
            End Get
        End Property

        Public Overloads Sub AddDtCoDescRow(ByVal row As DtCoDescRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtCoDescRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As DtCoDescRow
            Dim rowDtCoDescRow As DtCoDescRow = CType(Me.NewRow,DtCoDescRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowDtCoDescRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCoDescRow)
            Return rowDtCoDescRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DtCoDescRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DtCoDescRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCoDescDataTable = CType(MyBase.Clone,DtCoDescDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCoDescDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCoDescRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCoDescRow)
        End Function

    End Class

    Partial Public Class ConfiguracionMonitorRow
        Inherits Global.System.Data.DataRow

        Private tableConfiguracionMonitor As ConfiguracionMonitorDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfiguracionMonitor = CType(Me.Table,ConfiguracionMonitorDataTable)
        End Sub

        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableConfiguracionMonitor.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableConfiguracionMonitor.CodigoColumn) = value
            End Set
        End Property

        Public Property ComportamientoCambios() As Byte
            Get
                Return CType(Me("ComportamientoCambios"),Byte)
            End Get
            Set
                Me("ComportamientoCambios") = value
            End Set
        End Property

        Public Property BorrarMesasFacturadas() As Boolean
            Get
                Return CType(Me("BorrarMesasFacturadas"),Boolean)
            End Get
            Set
                Me("BorrarMesasFacturadas") = value
            End Set
        End Property

        Public Property OrdenacionComandas() As Byte
            Get
                Return CType(Me("OrdenacionComandas"),Byte)
            End Get
            Set
                Me("OrdenacionComandas") = value
            End Set
        End Property

        Public Property RutaSonidoNuevaComanda() As String
            Get
                Return CType(Me("RutaSonidoNuevaComanda"),String)
            End Get
            Set
                Me("RutaSonidoNuevaComanda") = value
            End Set
        End Property

        Public Property RutaSonidoModificacionComanda() As String
            Get
                Return CType(Me("RutaSonidoModificacionComanda"),String)
            End Get
            Set
                Me("RutaSonidoModificacionComanda") = value
            End Set
        End Property

        Public Property MostrarResumen() As Boolean
            Get
                Return CType(Me("MostrarResumen"),Boolean)
            End Get
            Set
                Me("MostrarResumen") = value
            End Set
        End Property

        Public Property ExpandirResumen() As Boolean
            Get
                Return CType(Me("ExpandirResumen"),Boolean)
            End Get
            Set
                Me("ExpandirResumen") = value
            End Set
        End Property

        Public Property RutaSonidoAviso() As String
            Get
                Return CType(Me("RutaSonidoAviso"),String)
            End Get
            Set
                Me("RutaSonidoAviso") = value
            End Set
        End Property

        Public Property ColorPorNivel() As Boolean
            Get
                Return CType(Me("ColorPorNivel"),Boolean)
            End Get
            Set
                Me("ColorPorNivel") = value
            End Set
        End Property

        Public Property ColorPorNivelEnSublineas() As Boolean
            Get
                Return CType(Me("ColorPorNivelEnSublineas"),Boolean)
            End Get
            Set
                Me("ColorPorNivelEnSublineas") = value
            End Set
        End Property

        Public Property MostrarCabeceraDeNivel() As Boolean
            Get
                Return CType(Me("MostrarCabeceraDeNivel"),Boolean)
            End Get
            Set
                Me("MostrarCabeceraDeNivel") = value
            End Set
        End Property

        Public Property MostrarEmpleadoApertura() As Boolean
            Get
                Return CType(Me("MostrarEmpleadoApertura"),Boolean)
            End Get
            Set
                Me("MostrarEmpleadoApertura") = value
            End Set
        End Property

        Public Property TipoNumeracionesVisibles() As Integer
            Get
                Return CType(Me("TipoNumeracionesVisibles"),Integer)
            End Get
            Set
                Me("TipoNumeracionesVisibles") = value
            End Set
        End Property

        Public Property AvisosTPVTipo() As Integer
            Get
                Return CType(Me("AvisosTPVTipo"),Integer)
            End Get
            Set
                Me("AvisosTPVTipo") = value
            End Set
        End Property

        Public Property EstadoLineaCantada() As Boolean
            Get
                Return CType(Me("EstadoLineaCantada"),Boolean)
            End Get
            Set
                Me("EstadoLineaCantada") = value
            End Set
        End Property

        Public Property MostrarNoCantadasEnResumen() As Boolean
            Get
                Return CType(Me("MostrarNoCantadasEnResumen"),Boolean)
            End Get
            Set
                Me("MostrarNoCantadasEnResumen") = value
            End Set
        End Property

        Public Property NumFilasEnPantalla() As Integer
            Get
                Return CType(Me("NumFilasEnPantalla"),Integer)
            End Get
            Set
                Me("NumFilasEnPantalla") = value
            End Set
        End Property

        Public Property NumColumnasEnPantalla() As Integer
            Get
                Return CType(Me("NumColumnasEnPantalla"),Integer)
            End Get
            Set
                Me("NumColumnasEnPantalla") = value
            End Set
        End Property

        Public Property AvisosTPVEmpleado() As Integer
            Get
                Return CType(Me("AvisosTPVEmpleado"),Integer)
            End Get
            Set
                Me("AvisosTPVEmpleado") = value
            End Set
        End Property

        Public Property AlReestablecerLinea() As Integer
            Get
                Return CType(Me("AlReestablecerLinea"),Integer)
            End Get
            Set
                Me("AlReestablecerLinea") = value
            End Set
        End Property

        Public Property NombreParaTPV() As String
            Get
                Return CType(Me("NombreParaTPV"),String)
            End Get
            Set
                Me("NombreParaTPV") = value
            End Set
        End Property

        Public Property AutoscrollComandaRemota() As Boolean
            Get
                Return CType(Me("AutoscrollComandaRemota"),Boolean)
            End Get
            Set
                Me("AutoscrollComandaRemota") = value
            End Set
        End Property

        Public Property ComandaRedondeada() As Boolean
            Get
                Return CType(Me("ComandaRedondeada"),Boolean)
            End Get
            Set
                Me("ComandaRedondeada") = value
            End Set
        End Property

        Public Property LineasVaciasEnResumen() As Boolean
            Get
                Return CType(Me("LineasVaciasEnResumen"),Boolean)
            End Get
            Set
                Me("LineasVaciasEnResumen") = value
            End Set
        End Property

        Public Property AutoscrollTipo() As Integer
            Get
                Return CType(Me("AutoscrollTipo"),Integer)
            End Get
            Set
                Me("AutoscrollTipo") = value
            End Set
        End Property

        Public Property TipoLineaComandaVisual() As Integer
            Get
                Return CType(Me("TipoLineaComandaVisual"),Integer)
            End Get
            Set
                Me("TipoLineaComandaVisual") = value
            End Set
        End Property

        Public Property NivelesMostrados() As Integer
            Get
                Return CType(Me("NivelesMostrados"),Integer)
            End Get
            Set
                Me("NivelesMostrados") = value
            End Set
        End Property

        Public Property ColorFondoComanda() As Integer
            Get
                Return CType(Me("ColorFondoComanda"),Integer)
            End Get
            Set
                Me("ColorFondoComanda") = value
            End Set
        End Property

        Public Property ColorFondoResumen() As Integer
            Get
                Return CType(Me("ColorFondoResumen"),Integer)
            End Get
            Set
                Me("ColorFondoResumen") = value
            End Set
        End Property

        Public Property ComandasBarra_MonitorEntregas() As Boolean
            Get
                Return CType(Me("ComandasBarra_MonitorEntregas"),Boolean)
            End Get
            Set
                Me("ComandasBarra_MonitorEntregas") = value
            End Set
        End Property

        Public Property ComandasMesas_MonitorEntregas() As Boolean
            Get
                Return CType(Me("ComandasMesas_MonitorEntregas"),Boolean)
            End Get
            Set
                Me("ComandasMesas_MonitorEntregas") = value
            End Set
        End Property

        Public Property ComandasSDO_MonitorEntregas() As Boolean
            Get
                Return CType(Me("ComandasSDO_MonitorEntregas"),Boolean)
            End Get
            Set
                Me("ComandasSDO_MonitorEntregas") = value
            End Set
        End Property

        Public Property ComportamientoAlServirUltimaLinea() As Integer
            Get
                Return CType(Me("ComportamientoAlServirUltimaLinea"),Integer)
            End Get
            Set
                Me("ComportamientoAlServirUltimaLinea") = value
            End Set
        End Property

        Public Property IdPantalla() As Integer
            Get
                Return CType(Me("IdPantalla"),Integer)
            End Get
            Set
                Me("IdPantalla") = value
            End Set
        End Property

    End Class

    Partial Public Class NivelPlatosRow
        Inherits Global.System.Data.DataRow

        Private tableNivelPlatos As NivelPlatosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNivelPlatos = CType(Me.Table,NivelPlatosDataTable)
        End Sub

        Public Property Codigo() As Byte
            Get
                Return CType(Me(Me.tableNivelPlatos.CodigoColumn),Byte)
            End Get
            Set
                Me(Me.tableNivelPlatos.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableNivelPlatos.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableNivelPlatos.DescripcionColumn) = value
            End Set
        End Property

        Public Property ColorFondo() As Integer
            Get
                Return CType(Me(Me.tableNivelPlatos.ColorFondoColumn),Integer)
            End Get
            Set
                Me(Me.tableNivelPlatos.ColorFondoColumn) = value
            End Set
        End Property

        Public Property ColorLetra() As Integer
            Get
                Return CType(Me(Me.tableNivelPlatos.ColorLetraColumn),Integer)
            End Get
            Set
                Me(Me.tableNivelPlatos.ColorLetraColumn) = value
            End Set
        End Property

    End Class

    Public Class NivelPlatosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NivelPlatosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NivelPlatosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NivelPlatosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class ConexionesRow
        Inherits Global.System.Data.DataRow

        Private tableConexiones As ConexionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConexiones = CType(Me.Table,ConexionesDataTable)
        End Sub

        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableConexiones.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableConexiones.CodigoColumn) = value
            End Set
        End Property

        Public Property TipoConexion() As Integer
            Get
                Return CType(Me(Me.tableConexiones.TipoConexionColumn),Integer)
            End Get
            Set
                Me(Me.tableConexiones.TipoConexionColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Return CType(Me(Me.tableConexiones.DireccionColumn),String)
            End Get
            Set
                Me(Me.tableConexiones.DireccionColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableConexiones.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableConexiones.DescripcionColumn) = value
            End Set
        End Property

        Public Property Puerto() As Decimal
            Get
                Return CType(Me(Me.tableConexiones.PuertoColumn),Decimal)
            End Get
            Set
                Me(Me.tableConexiones.PuertoColumn) = value
            End Set
        End Property

        Public Property Activa() As Boolean
            Get
                Return CType(Me("Activa"),Boolean)
            End Get
            Set
                Me("Activa") = value
            End Set
        End Property

    End Class

    Partial Public Class DtCoDescRow
        Inherits Global.System.Data.DataRow

        Private tableDtCoDesc As DtCoDescDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCoDesc = CType(Me.Table,DtCoDescDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableDtCoDesc.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableDtCoDesc.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableDtCoDesc.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableDtCoDesc.DescripcionColumn) = value
            End Set
        End Property

    End Class

End Class

Partial Public Class DsImpresoras
    Inherits Global.System.Data.DataSet

    Private tableImpresoras As ImpresorasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        Me.InitVars(False)
    End Sub

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Impresoras() As ImpresorasDataTable
        Get
            Return Me.tableImpresoras
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsImpresoras = CType(MyBase.Clone,DsImpresoras)
        cln.InitVars
        Return cln
    End Function

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableImpresoras = CType(MyBase.Tables("Impresoras"),ImpresorasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableImpresoras) Is Nothing) Then
            Me.tableImpresoras.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsImpresoras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImpresoras.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableImpresoras = New ImpresorasDataTable()
        MyBase.Tables.Add(Me.tableImpresoras)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Serializable()>  _
    Partial Public Class ImpresorasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImpresorasRow)

        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn
        Private columnPFN_Tipo As Global.System.Data.DataColumn
        Private columnPFN_Identificador As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Impresoras"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property PFN_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFN_Tipo
            End Get
        End Property

        Public ReadOnly Property PFN_IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFN_Identificador
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ImpresorasRow
            Get
                Return CType(Me.Rows(index),ImpresorasRow)
            End Get
        End Property

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ImpresorasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ImpresorasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImpresorasDataTable = CType(MyBase.Clone,ImpresorasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImpresorasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnPFN_Tipo = MyBase.Columns("PFN_Tipo")
            Me.columnPFN_Identificador = MyBase.Columns("PFN_Identificador")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            MyBase.Columns.Add("Asignacion", GetType(String))
            MyBase.Columns.Add("Ancho_Expandido", GetType(Decimal))
            MyBase.Columns.Add("Ancho_Caracteres", GetType(Decimal))
            MyBase.Columns.Add("Usar_Caracteres_Control", GetType(Boolean))
            MyBase.Columns.Add("Caracteres_Display", GetType(Decimal))
            MyBase.Columns.Add("Secuencia_Inicio1", GetType(String))
            MyBase.Columns.Add("Secuencia_Inicio2", GetType(String))
            MyBase.Columns.Add("Activar_Letra_Alta", GetType(String))
            MyBase.Columns.Add("Cancelar_Letra_Alta", GetType(String))
            MyBase.Columns.Add("Activar_Expandida", GetType(String))
            MyBase.Columns.Add("Cancelar_Expandida", GetType(String))
            MyBase.Columns.Add("Activar_Color_Rojo", GetType(String))
            MyBase.Columns.Add("Cancelar_Color_Rojo", GetType(String))
            MyBase.Columns.Add("Activar_SlipPrinter", GetType(String))
            MyBase.Columns.Add("Cancelar_SlipPrinter", GetType(String))
            MyBase.Columns.Add("Liberacion_Papel", GetType(String))
            MyBase.Columns.Add("Impresion_Logo", GetType(String))
            MyBase.Columns.Add("Esp_Cinta_Control", GetType(String))
            MyBase.Columns.Add("Apertura_Cajon", GetType(String))
            MyBase.Columns.Add("Inicializar_Impresora", GetType(String))
            MyBase.Columns.Add("Activar_Display", GetType(String))
            MyBase.Columns.Add("Cancelar_Display", GetType(String))
            MyBase.Columns.Add("Borrar_Display", GetType(String))
            MyBase.Columns.Add("Corte_Papel", GetType(String))
            MyBase.Columns.Add("Tipo_Letra_Inicial", GetType(String))
            MyBase.Columns.Add("Activar_Papel", GetType(String))
            MyBase.Columns.Add("Salto_Lineas", GetType(String))
            MyBase.Columns.Add("Expulsion_Papel_Slip", GetType(String))
            MyBase.Columns.Add("Lineas_Salto_Final", GetType(String))
            MyBase.Columns.Add("Activar_Negrita", GetType(String))
            MyBase.Columns.Add("Cancelar_Negrita", GetType(String))
            Me.columnPFN_Tipo = New Global.System.Data.DataColumn("PFN_Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFN_Tipo)
            Me.columnPFN_Identificador = New Global.System.Data.DataColumn("PFN_Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFN_Identificador)
            MyBase.Columns.Add("Codigo_pagina_caracteres", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AllowDBNull = False
            Me.columnNombre.AllowDBNull = False
            MyBase.Columns("Asignacion").AllowDBNull = False
            MyBase.Columns("Ancho_Expandido").AllowDBNull = False
            MyBase.Columns("Ancho_Caracteres").AllowDBNull = False
            MyBase.Columns("Usar_Caracteres_Control").AllowDBNull = False
            MyBase.Columns("Caracteres_Display").AllowDBNull = False
            MyBase.Columns("Secuencia_Inicio1").AllowDBNull = False
            MyBase.Columns("Secuencia_Inicio2").AllowDBNull = False
            MyBase.Columns("Activar_Letra_Alta").AllowDBNull = False
            MyBase.Columns("Cancelar_Letra_Alta").AllowDBNull = False
            MyBase.Columns("Activar_Expandida").AllowDBNull = False
            MyBase.Columns("Cancelar_Expandida").AllowDBNull = False
            MyBase.Columns("Activar_Color_Rojo").AllowDBNull = False
            MyBase.Columns("Cancelar_Color_Rojo").AllowDBNull = False
            MyBase.Columns("Activar_SlipPrinter").AllowDBNull = False
            MyBase.Columns("Cancelar_SlipPrinter").AllowDBNull = False
            MyBase.Columns("Liberacion_Papel").AllowDBNull = False
            MyBase.Columns("Impresion_Logo").AllowDBNull = False
            MyBase.Columns("Esp_Cinta_Control").AllowDBNull = False
            MyBase.Columns("Apertura_Cajon").AllowDBNull = False
            MyBase.Columns("Inicializar_Impresora").AllowDBNull = False
            MyBase.Columns("Activar_Display").AllowDBNull = False
            MyBase.Columns("Cancelar_Display").AllowDBNull = False
            MyBase.Columns("Borrar_Display").AllowDBNull = False
            MyBase.Columns("Corte_Papel").AllowDBNull = False
            MyBase.Columns("Tipo_Letra_Inicial").AllowDBNull = False
            MyBase.Columns("Activar_Papel").AllowDBNull = False
            MyBase.Columns("Salto_Lineas").AllowDBNull = False
            MyBase.Columns("Expulsion_Papel_Slip").AllowDBNull = False
            MyBase.Columns("Lineas_Salto_Final").AllowDBNull = False
            MyBase.Columns("Activar_Negrita").AllowDBNull = False
            MyBase.Columns("Cancelar_Negrita").AllowDBNull = False
            Me.columnPFN_Tipo.AllowDBNull = False
            Me.columnPFN_Identificador.AllowDBNull = False
            MyBase.Columns("Codigo_pagina_caracteres").AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImpresorasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImpresorasRow)
        End Function

    End Class

    Partial Public Class ImpresorasRow
        Inherits Global.System.Data.DataRow

        Private tableImpresoras As ImpresorasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpresoras = CType(Me.Table,ImpresorasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableImpresoras.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpresoras.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableImpresoras.NombreColumn),String)
            End Get
            Set
                Me(Me.tableImpresoras.NombreColumn) = value
            End Set
        End Property

        Public Property Asignacion() As String
            Get
                Return CType(Me("Asignacion"),String)
            End Get
            Set
                Me("Asignacion") = value
            End Set
        End Property

        Public Property Ancho_Expandido() As Decimal
            Get
                Return CType(Me("Ancho_Expandido"),Decimal)
            End Get
            Set
                Me("Ancho_Expandido") = value
            End Set
        End Property

        Public Property Ancho_Caracteres() As Decimal
            Get
                Return CType(Me("Ancho_Caracteres"),Decimal)
            End Get
            Set
                Me("Ancho_Caracteres") = value
            End Set
        End Property

        Public Property Usar_Caracteres_Control() As Boolean
            Get
                Return CType(Me("Usar_Caracteres_Control"),Boolean)
            End Get
            Set
                Me("Usar_Caracteres_Control") = value
            End Set
        End Property

        Public Property Caracteres_Display() As Decimal
            Get
                Return CType(Me("Caracteres_Display"),Decimal)
            End Get
            Set
                Me("Caracteres_Display") = value
            End Set
        End Property

        Public Property Secuencia_Inicio1() As String
            Get
                Return CType(Me("Secuencia_Inicio1"),String)
            End Get
            Set
                Me("Secuencia_Inicio1") = value
            End Set
        End Property

        Public Property Secuencia_Inicio2() As String
            Get
                Return CType(Me("Secuencia_Inicio2"),String)
            End Get
            Set
                Me("Secuencia_Inicio2") = value
            End Set
        End Property

        Public Property Activar_Letra_Alta() As String
            Get
                Return CType(Me("Activar_Letra_Alta"),String)
            End Get
            Set
                Me("Activar_Letra_Alta") = value
            End Set
        End Property

        Public Property Cancelar_Letra_Alta() As String
            Get
                Return CType(Me("Cancelar_Letra_Alta"),String)
            End Get
            Set
                Me("Cancelar_Letra_Alta") = value
            End Set
        End Property

        Public Property Activar_Expandida() As String
            Get
                Return CType(Me("Activar_Expandida"),String)
            End Get
            Set
                Me("Activar_Expandida") = value
            End Set
        End Property

        Public Property Cancelar_Expandida() As String
            Get
                Return CType(Me("Cancelar_Expandida"),String)
            End Get
            Set
                Me("Cancelar_Expandida") = value
            End Set
        End Property

        Public Property Activar_Color_Rojo() As String
            Get
                Return CType(Me("Activar_Color_Rojo"),String)
            End Get
            Set
                Me("Activar_Color_Rojo") = value
            End Set
        End Property

        Public Property Cancelar_Color_Rojo() As String
            Get
                Return CType(Me("Cancelar_Color_Rojo"),String)
            End Get
            Set
                Me("Cancelar_Color_Rojo") = value
            End Set
        End Property

        Public Property Activar_SlipPrinter() As String
            Get
                Return CType(Me("Activar_SlipPrinter"),String)
            End Get
            Set
                Me("Activar_SlipPrinter") = value
            End Set
        End Property

        Public Property Cancelar_SlipPrinter() As String
            Get
                Return CType(Me("Cancelar_SlipPrinter"),String)
            End Get
            Set
                Me("Cancelar_SlipPrinter") = value
            End Set
        End Property

        Public Property Liberacion_Papel() As String
            Get
                Return CType(Me("Liberacion_Papel"),String)
            End Get
            Set
                Me("Liberacion_Papel") = value
            End Set
        End Property

        Public Property Impresion_Logo() As String
            Get
                Return CType(Me("Impresion_Logo"),String)
            End Get
            Set
                Me("Impresion_Logo") = value
            End Set
        End Property

        Public Property Esp_Cinta_Control() As String
            Get
                Return CType(Me("Esp_Cinta_Control"),String)
            End Get
            Set
                Me("Esp_Cinta_Control") = value
            End Set
        End Property

        Public Property Apertura_Cajon() As String
            Get
                Return CType(Me("Apertura_Cajon"),String)
            End Get
            Set
                Me("Apertura_Cajon") = value
            End Set
        End Property

        Public Property Inicializar_Impresora() As String
            Get
                Return CType(Me("Inicializar_Impresora"),String)
            End Get
            Set
                Me("Inicializar_Impresora") = value
            End Set
        End Property

        Public Property Activar_Display() As String
            Get
                Return CType(Me("Activar_Display"),String)
            End Get
            Set
                Me("Activar_Display") = value
            End Set
        End Property

        Public Property Cancelar_Display() As String
            Get
                Return CType(Me("Cancelar_Display"),String)
            End Get
            Set
                Me("Cancelar_Display") = value
            End Set
        End Property

        Public Property Borrar_Display() As String
            Get
                Return CType(Me("Borrar_Display"),String)
            End Get
            Set
                Me("Borrar_Display") = value
            End Set
        End Property

        Public Property Corte_Papel() As String
            Get
                Return CType(Me("Corte_Papel"),String)
            End Get
            Set
                Me("Corte_Papel") = value
            End Set
        End Property

        Public Property Tipo_Letra_Inicial() As String
            Get
                Return CType(Me("Tipo_Letra_Inicial"),String)
            End Get
            Set
                Me("Tipo_Letra_Inicial") = value
            End Set
        End Property

        Public Property Activar_Papel() As String
            Get
                Return CType(Me("Activar_Papel"),String)
            End Get
            Set
                Me("Activar_Papel") = value
            End Set
        End Property

        Public Property Salto_Lineas() As String
            Get
                Return CType(Me("Salto_Lineas"),String)
            End Get
            Set
                Me("Salto_Lineas") = value
            End Set
        End Property

        Public Property Expulsion_Papel_Slip() As String
            Get
                Return CType(Me("Expulsion_Papel_Slip"),String)
            End Get
            Set
                Me("Expulsion_Papel_Slip") = value
            End Set
        End Property

        Public Property Lineas_Salto_Final() As String
            Get
                Return CType(Me("Lineas_Salto_Final"),String)
            End Get
            Set
                Me("Lineas_Salto_Final") = value
            End Set
        End Property

        Public Property Activar_Negrita() As String
            Get
                Return CType(Me("Activar_Negrita"),String)
            End Get
            Set
                Me("Activar_Negrita") = value
            End Set
        End Property

        Public Property Cancelar_Negrita() As String
            Get
                Return CType(Me("Cancelar_Negrita"),String)
            End Get
            Set
                Me("Cancelar_Negrita") = value
            End Set
        End Property

        Public Property PFN_Tipo() As Integer
            Get
                Return CType(Me(Me.tableImpresoras.PFN_TipoColumn),Integer)
            End Get
            Set
                Me(Me.tableImpresoras.PFN_TipoColumn) = value
            End Set
        End Property

        Public Property PFN_Identificador() As String
            Get
                Return CType(Me(Me.tableImpresoras.PFN_IdentificadorColumn),String)
            End Get
            Set
                Me(Me.tableImpresoras.PFN_IdentificadorColumn) = value
            End Set
        End Property

        Public Property Codigo_pagina_caracteres() As Decimal
            Get
                Return CType(Me("Codigo_pagina_caracteres"),Decimal)
            End Get
            Set
                Me("Codigo_pagina_caracteres") = value
            End Set
        End Property

    End Class

End Class

Partial Public Class DsImpresorasPorSalones
    Inherits Global.System.Data.DataSet

    Private tableImpresorasPorSalones As ImpresorasPorSalonesDataTable
    Private tableImpresorasPorSalones_Lineas As ImpresorasPorSalones_LineasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        Me.InitVars(False)
    End Sub

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImpresorasPorSalones() As ImpresorasPorSalonesDataTable
        Get
            Return Me.tableImpresorasPorSalones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImpresorasPorSalones_Lineas() As ImpresorasPorSalones_LineasDataTable
        Get
            Return Me.tableImpresorasPorSalones_Lineas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsImpresorasPorSalones = CType(MyBase.Clone,DsImpresorasPorSalones)
        cln.InitVars
        Return cln
    End Function

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableImpresorasPorSalones = CType(MyBase.Tables("ImpresorasPorSalones"),ImpresorasPorSalonesDataTable)
        If (initTable = True) AndAlso (Not (Me.tableImpresorasPorSalones) Is Nothing) Then
            Me.tableImpresorasPorSalones.InitVars
        End If
        Me.tableImpresorasPorSalones_Lineas = CType(MyBase.Tables("ImpresorasPorSalones_Lineas"),ImpresorasPorSalones_LineasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableImpresorasPorSalones_Lineas) Is Nothing) Then
            Me.tableImpresorasPorSalones_Lineas.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsImpresorasPorSalones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImpresorasPorSalones.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableImpresorasPorSalones = New ImpresorasPorSalonesDataTable()
        MyBase.Tables.Add(Me.tableImpresorasPorSalones)
        Me.tableImpresorasPorSalones_Lineas = New ImpresorasPorSalones_LineasDataTable()
        MyBase.Tables.Add(Me.tableImpresorasPorSalones_Lineas)
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_ImpresorasPorSalones_Lineas_ImpresorasPorSalones", New Global.System.Data.DataColumn() {Me.tableImpresorasPorSalones.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableImpresorasPorSalones_Lineas.CodigoColumn}, False))
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Serializable()>  _
    Partial Public Class ImpresorasPorSalonesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImpresorasPorSalonesRow)

        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ImpresorasPorSalones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ImpresorasPorSalonesRow
            Get
                Return CType(Me.Rows(index),ImpresorasPorSalonesRow)
            End Get
        End Property

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ImpresorasPorSalonesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ImpresorasPorSalonesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImpresorasPorSalonesDataTable = CType(MyBase.Clone,ImpresorasPorSalonesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImpresorasPorSalonesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AllowDBNull = False
            Me.columnNombre.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImpresorasPorSalonesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImpresorasPorSalonesRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class ImpresorasPorSalones_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImpresorasPorSalones_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnSalon As Global.System.Data.DataColumn
        Private columnImpresora As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ImpresorasPorSalones_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ImpresorasPorSalones_LineasRow
            Get
                Return CType(Me.Rows(index),ImpresorasPorSalones_LineasRow)
            End Get
        End Property

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As ImpresorasPorSalones_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),ImpresorasPorSalones_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImpresorasPorSalones_LineasDataTable = CType(MyBase.Clone,ImpresorasPorSalones_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImpresorasPorSalones_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnImpresora = MyBase.Columns("Impresora")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnImpresora = New Global.System.Data.DataColumn("Impresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("Disenyo", GetType(String))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, True))
            Me.columnCodigo.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnSalon.AllowDBNull = False
            Me.columnImpresora.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("Disenyo").AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImpresorasPorSalones_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImpresorasPorSalones_LineasRow)
        End Function

    End Class

    Partial Public Class ImpresorasPorSalonesRow
        Inherits Global.System.Data.DataRow

        Private tableImpresorasPorSalones As ImpresorasPorSalonesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpresorasPorSalones = CType(Me.Table,ImpresorasPorSalonesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableImpresorasPorSalones.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpresorasPorSalones.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableImpresorasPorSalones.NombreColumn),String)
            End Get
            Set
                Me(Me.tableImpresorasPorSalones.NombreColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class ImpresorasPorSalones_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableImpresorasPorSalones_Lineas As ImpresorasPorSalones_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpresorasPorSalones_Lineas = CType(Me.Table,ImpresorasPorSalones_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableImpresorasPorSalones_Lineas.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpresorasPorSalones_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableImpresorasPorSalones_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpresorasPorSalones_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Return CType(Me(Me.tableImpresorasPorSalones_Lineas.SalonColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpresorasPorSalones_Lineas.SalonColumn) = value
            End Set
        End Property

        Public Property Impresora() As Decimal
            Get
                Return CType(Me(Me.tableImpresorasPorSalones_Lineas.ImpresoraColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpresorasPorSalones_Lineas.ImpresoraColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableImpresorasPorSalones_Lineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableImpresorasPorSalones_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Disenyo() As String
            Get
                Return CType(Me("Disenyo"),String)
            End Get
            Set
                Me("Disenyo") = value
            End Set
        End Property

    End Class

End Class

Partial Public Class DsHistorico
    Inherits Global.System.Data.DataSet

    Private tableHistoricoComandas As HistoricoComandasDataTable
    Private tableHistoricoLineas As HistoricoLineasDataTable
    Private tableHistoricoSubLineas As HistoricoSubLineasDataTable
    Private relationHistoricoComandas_HistoricoLineas As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        Me.InitVars(False)
    End Sub

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HistoricoComandas() As HistoricoComandasDataTable
        Get
            Return Me.tableHistoricoComandas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HistoricoLineas() As HistoricoLineasDataTable
        Get
            Return Me.tableHistoricoLineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HistoricoSubLineas() As HistoricoSubLineasDataTable
        Get
            Return Me.tableHistoricoSubLineas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsHistorico = CType(MyBase.Clone,DsHistorico)
        cln.InitVars
        Return cln
    End Function

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableHistoricoComandas = CType(MyBase.Tables("HistoricoComandas"),HistoricoComandasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableHistoricoComandas) Is Nothing) Then
            Me.tableHistoricoComandas.InitVars
        End If
        Me.tableHistoricoLineas = CType(MyBase.Tables("HistoricoLineas"),HistoricoLineasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableHistoricoLineas) Is Nothing) Then
            Me.tableHistoricoLineas.InitVars
        End If
        Me.tableHistoricoSubLineas = CType(MyBase.Tables("HistoricoSubLineas"),HistoricoSubLineasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableHistoricoSubLineas) Is Nothing) Then
            Me.tableHistoricoSubLineas.InitVars
        End If
        Me.relationHistoricoComandas_HistoricoLineas = Me.Relations("FK_HistoricoLineas_HistoricoComandas")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsHistorico"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsHistorico.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableHistoricoComandas = New HistoricoComandasDataTable()
        MyBase.Tables.Add(Me.tableHistoricoComandas)
        Me.tableHistoricoLineas = New HistoricoLineasDataTable()
        MyBase.Tables.Add(Me.tableHistoricoLineas)
        Me.tableHistoricoSubLineas = New HistoricoSubLineasDataTable()
        MyBase.Tables.Add(Me.tableHistoricoSubLineas)
        Me.relationHistoricoComandas_HistoricoLineas = New Global.System.Data.DataRelation("FK_HistoricoLineas_HistoricoComandas", New Global.System.Data.DataColumn() {Me.tableHistoricoComandas.NumComandaHistoricoColumn}, New Global.System.Data.DataColumn() {Me.tableHistoricoLineas.NumComandaHistoricoColumn}, False)
        Me.Relations.Add(Me.relationHistoricoComandas_HistoricoLineas)
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_HistoricoSubLineas_HistoricoLineas", New Global.System.Data.DataColumn() {Me.tableHistoricoLineas.NumComandaHistoricoColumn, Me.tableHistoricoLineas.LineaColumn}, New Global.System.Data.DataColumn() {Me.tableHistoricoSubLineas.NumComandaHistoricoColumn, Me.tableHistoricoSubLineas.LineaColumn}, False))
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Serializable()>  _
    Partial Public Class HistoricoComandasDataTable
        Inherits Global.System.Data.TypedTableBase(Of HistoricoComandasRow)

        Private columnNumComandaHistorico As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnSalon_Barra As Global.System.Data.DataColumn
        Private columnComensales As Global.System.Data.DataColumn
        Private columnTipo_Comanda As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "HistoricoComandas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NumComandaHistoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumComandaHistorico
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Tipo_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comanda
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As HistoricoComandasRow
            Get
                Return CType(Me.Rows(index),HistoricoComandasRow)
            End Get
        End Property

        Public Overloads Sub AddHistoricoComandasRow(ByVal row As HistoricoComandasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddHistoricoComandasRow(ByVal NumComandaHistorico As Integer, ByVal Terminal As Decimal, ByVal Num_Comanda As Decimal, ByVal Salon_Barra As Decimal, ByVal NumeroReferencia As Decimal, ByVal NombreSalon As String, ByVal NombreEmpleadoApertura As String, ByVal Comensales As Short, ByVal FechaYHoraPrimeraLinea As Date, ByVal FechaYHoraSalida As Date, ByVal Tipo_Comanda As Byte) As HistoricoComandasRow
            Dim rowHistoricoComandasRow As HistoricoComandasRow = CType(Me.NewRow,HistoricoComandasRow)
            Dim columnValuesArray() As Object = New Object() {NumComandaHistorico, Terminal, Num_Comanda, Salon_Barra, NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, FechaYHoraPrimeraLinea, FechaYHoraSalida, Tipo_Comanda}
            rowHistoricoComandasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHistoricoComandasRow)
            Return rowHistoricoComandasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HistoricoComandasDataTable = CType(MyBase.Clone,HistoricoComandasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HistoricoComandasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumComandaHistorico = MyBase.Columns("NumComandaHistorico")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnTipo_Comanda = MyBase.Columns("Tipo_Comanda")
        End Sub

        Private Sub InitClass()
            Me.columnNumComandaHistorico = New Global.System.Data.DataColumn("NumComandaHistorico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumComandaHistorico)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            MyBase.Columns.Add("Num_Comanda", GetType(Decimal))
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            MyBase.Columns.Add("NumeroReferencia", GetType(Decimal))
            MyBase.Columns.Add("NombreSalon", GetType(String))
            MyBase.Columns.Add("NombreEmpleadoApertura", GetType(String))
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            MyBase.Columns.Add("FechaYHoraPrimeraLinea", GetType(Date))
            MyBase.Columns.Add("FechaYHoraSalida", GetType(Date))
            Me.columnTipo_Comanda = New Global.System.Data.DataColumn("Tipo_Comanda", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comanda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumComandaHistorico}, True))
            Me.columnNumComandaHistorico.AllowDBNull = False
            Me.columnTerminal.AllowDBNull = False
            MyBase.Columns("Num_Comanda").AllowDBNull = False
            Me.columnSalon_Barra.AllowDBNull = False
            MyBase.Columns("NumeroReferencia").AllowDBNull = False
            MyBase.Columns("NombreSalon").AllowDBNull = False
            MyBase.Columns("NombreEmpleadoApertura").AllowDBNull = False
            Me.columnComensales.AllowDBNull = False
            MyBase.Columns("FechaYHoraPrimeraLinea").AllowDBNull = False
            MyBase.Columns("FechaYHoraSalida").AllowDBNull = False
            Me.columnTipo_Comanda.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HistoricoComandasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HistoricoComandasRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class HistoricoLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of HistoricoLineasRow)

        Private columnNumComandaHistorico As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnNivel As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnAnulado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "HistoricoLineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NumComandaHistoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumComandaHistorico
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property AnuladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As HistoricoLineasRow
            Get
                Return CType(Me.Rows(index),HistoricoLineasRow)
            End Get
        End Property

        Public Overloads Sub AddHistoricoLineasRow(ByVal row As HistoricoLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddHistoricoLineasRow(ByVal parentHistoricoComandasRowByHistoricoComandas_HistoricoLineas As HistoricoComandasRow, ByVal Linea As Decimal, ByVal Nivel As Byte, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal Pasado As Boolean, ByVal Anulado As Boolean, ByVal MinutosDesdeAltaHastaPasado As Short) As HistoricoLineasRow
            Dim rowHistoricoLineasRow As HistoricoLineasRow = CType(Me.NewRow,HistoricoLineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Linea, Nivel, Unidades, Descripcion, Pasado, Anulado, MinutosDesdeAltaHastaPasado}
            If (Not (parentHistoricoComandasRowByHistoricoComandas_HistoricoLineas) Is Nothing) Then
                columnValuesArray(0) = parentHistoricoComandasRowByHistoricoComandas_HistoricoLineas(0)
            End If
            rowHistoricoLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHistoricoLineasRow)
            Return rowHistoricoLineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HistoricoLineasDataTable = CType(MyBase.Clone,HistoricoLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HistoricoLineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumComandaHistorico = MyBase.Columns("NumComandaHistorico")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnAnulado = MyBase.Columns("Anulado")
        End Sub

        Private Sub InitClass()
            Me.columnNumComandaHistorico = New Global.System.Data.DataColumn("NumComandaHistorico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumComandaHistorico)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("Pasado", GetType(Boolean))
            Me.columnAnulado = New Global.System.Data.DataColumn("Anulado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulado)
            MyBase.Columns.Add("MinutosDesdeAltaHastaPasado", GetType(Short))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumComandaHistorico, Me.columnLinea}, True))
            Me.columnNumComandaHistorico.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("Pasado").AllowDBNull = False
            Me.columnAnulado.AllowDBNull = False
            MyBase.Columns("MinutosDesdeAltaHastaPasado").AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HistoricoLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HistoricoLineasRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class HistoricoSubLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of HistoricoSubLineasRow)

        Private columnNumComandaHistorico As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnSublinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "HistoricoSubLineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NumComandaHistoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumComandaHistorico
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSublinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As HistoricoSubLineasRow
            Get
                Return CType(Me.Rows(index),HistoricoSubLineasRow)
            End Get
        End Property

        Public Overloads Sub AddHistoricoSubLineasRow(ByVal row As HistoricoSubLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddHistoricoSubLineasRow(ByVal NumComandaHistorico As Integer, ByVal Linea As Decimal, ByVal Sublinea As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal TipoSubLinea As Byte) As HistoricoSubLineasRow
            Dim rowHistoricoSubLineasRow As HistoricoSubLineasRow = CType(Me.NewRow,HistoricoSubLineasRow)
            Dim columnValuesArray() As Object = New Object() {NumComandaHistorico, Linea, Sublinea, Unidades, Descripcion, TipoSubLinea}
            rowHistoricoSubLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHistoricoSubLineasRow)
            Return rowHistoricoSubLineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HistoricoSubLineasDataTable = CType(MyBase.Clone,HistoricoSubLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HistoricoSubLineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumComandaHistorico = MyBase.Columns("NumComandaHistorico")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnNumComandaHistorico = New Global.System.Data.DataColumn("NumComandaHistorico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumComandaHistorico)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSublinea = New Global.System.Data.DataColumn("Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSublinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("TipoSubLinea", GetType(Byte))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNumComandaHistorico, Me.columnLinea, Me.columnSublinea}, True))
            Me.columnNumComandaHistorico.AllowDBNull = False
            Me.columnLinea.AllowDBNull = False
            Me.columnSublinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("TipoSubLinea").AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HistoricoSubLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HistoricoSubLineasRow)
        End Function

    End Class

    Partial Public Class HistoricoComandasRow
        Inherits Global.System.Data.DataRow

        Private tableHistoricoComandas As HistoricoComandasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHistoricoComandas = CType(Me.Table,HistoricoComandasDataTable)
        End Sub

        Public Property NumComandaHistorico() As Integer
            Get
                Return CType(Me(Me.tableHistoricoComandas.NumComandaHistoricoColumn),Integer)
            End Get
            Set
                Me(Me.tableHistoricoComandas.NumComandaHistoricoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableHistoricoComandas.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableHistoricoComandas.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Comanda() As Decimal
            Get
                Return CType(Me("Num_Comanda"),Decimal)
            End Get
            Set
                Me("Num_Comanda") = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Return CType(Me(Me.tableHistoricoComandas.Salon_BarraColumn),Decimal)
            End Get
            Set
                Me(Me.tableHistoricoComandas.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property NumeroReferencia() As Decimal
            Get
                Return CType(Me("NumeroReferencia"),Decimal)
            End Get
            Set
                Me("NumeroReferencia") = value
            End Set
        End Property

        Public Property NombreSalon() As String
            Get
                Return CType(Me("NombreSalon"),String)
            End Get
            Set
                Me("NombreSalon") = value
            End Set
        End Property

        Public Property NombreEmpleadoApertura() As String
            Get
                Return CType(Me("NombreEmpleadoApertura"),String)
            End Get
            Set
                Me("NombreEmpleadoApertura") = value
            End Set
        End Property

        Public Property Comensales() As Short
            Get
                Return CType(Me(Me.tableHistoricoComandas.ComensalesColumn),Short)
            End Get
            Set
                Me(Me.tableHistoricoComandas.ComensalesColumn) = value
            End Set
        End Property

        Public Property FechaYHoraPrimeraLinea() As Date
            Get
                Return CType(Me("FechaYHoraPrimeraLinea"),Date)
            End Get
            Set
                Me("FechaYHoraPrimeraLinea") = value
            End Set
        End Property

        Public Property FechaYHoraSalida() As Date
            Get
                Return CType(Me("FechaYHoraSalida"),Date)
            End Get
            Set
                Me("FechaYHoraSalida") = value
            End Set
        End Property

        Public Property Tipo_Comanda() As Byte
            Get
                Return CType(Me(Me.tableHistoricoComandas.Tipo_ComandaColumn),Byte)
            End Get
            Set
                Me(Me.tableHistoricoComandas.Tipo_ComandaColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class HistoricoLineasRow
        Inherits Global.System.Data.DataRow

        Private tableHistoricoLineas As HistoricoLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHistoricoLineas = CType(Me.Table,HistoricoLineasDataTable)
        End Sub

        Public Property NumComandaHistorico() As Integer
            Get
                Return CType(Me(Me.tableHistoricoLineas.NumComandaHistoricoColumn),Integer)
            End Get
            Set
                Me(Me.tableHistoricoLineas.NumComandaHistoricoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableHistoricoLineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableHistoricoLineas.LineaColumn) = value
            End Set
        End Property

        Public Property Nivel() As Byte
            Get
                Return CType(Me(Me.tableHistoricoLineas.NivelColumn),Byte)
            End Get
            Set
                Me(Me.tableHistoricoLineas.NivelColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableHistoricoLineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableHistoricoLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableHistoricoLineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableHistoricoLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Pasado() As Boolean
            Get
                Return CType(Me("Pasado"),Boolean)
            End Get
            Set
                Me("Pasado") = value
            End Set
        End Property

        Public Property Anulado() As Boolean
            Get
                Return CType(Me(Me.tableHistoricoLineas.AnuladoColumn),Boolean)
            End Get
            Set
                Me(Me.tableHistoricoLineas.AnuladoColumn) = value
            End Set
        End Property

        Public Property MinutosDesdeAltaHastaPasado() As Short
            Get
                Return CType(Me("MinutosDesdeAltaHastaPasado"),Short)
            End Get
            Set
                Me("MinutosDesdeAltaHastaPasado") = value
            End Set
        End Property

        Public Property HistoricoComandasRow() As HistoricoComandasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_HistoricoLineas_HistoricoComandas")),HistoricoComandasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_HistoricoLineas_HistoricoComandas"))
            End Set
        End Property

    End Class

    Partial Public Class HistoricoSubLineasRow
        Inherits Global.System.Data.DataRow

        Private tableHistoricoSubLineas As HistoricoSubLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHistoricoSubLineas = CType(Me.Table,HistoricoSubLineasDataTable)
        End Sub

        Public Property NumComandaHistorico() As Integer
            Get
                Return CType(Me(Me.tableHistoricoSubLineas.NumComandaHistoricoColumn),Integer)
            End Get
            Set
                Me(Me.tableHistoricoSubLineas.NumComandaHistoricoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableHistoricoSubLineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableHistoricoSubLineas.LineaColumn) = value
            End Set
        End Property

        Public Property Sublinea() As Decimal
            Get
                Return CType(Me(Me.tableHistoricoSubLineas.SublineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableHistoricoSubLineas.SublineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableHistoricoSubLineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableHistoricoSubLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableHistoricoSubLineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableHistoricoSubLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property TipoSubLinea() As Byte
            Get
                Return CType(Me("TipoSubLinea"),Byte)
            End Get
            Set
                Me("TipoSubLinea") = value
            End Set
        End Property

    End Class

End Class

Partial Public Class DsEmisionCocina
    Inherits Global.System.Data.DataSet

    Private tableCabecera As CabeceraDataTable
    Private tableNiveles As NivelesDataTable
    Private tableLineas As LineasDataTable
    Private tableSubLineas As SubLineasDataTable
    Private tableSubSubLineas As SubSubLineasDataTable
    Private relationLineas_SubLineas As Global.System.Data.DataRelation
    Private relationSubLineas_SubSubLineas As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        Me.InitVars(False)
    End Sub

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cabecera() As CabeceraDataTable
        Get
            Return Me.tableCabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Niveles() As NivelesDataTable
        Get
            Return Me.tableNiveles
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lineas() As LineasDataTable
        Get
            Return Me.tableLineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubLineas() As SubLineasDataTable
        Get
            Return Me.tableSubLineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubSubLineas() As SubSubLineasDataTable
        Get
            Return Me.tableSubSubLineas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsEmisionCocina = CType(MyBase.Clone,DsEmisionCocina)
        cln.InitVars
        Return cln
    End Function

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCabecera = CType(MyBase.Tables("Cabecera"),CabeceraDataTable)
        If (initTable = True) AndAlso (Not (Me.tableCabecera) Is Nothing) Then
            Me.tableCabecera.InitVars
        End If
        Me.tableNiveles = CType(MyBase.Tables("Niveles"),NivelesDataTable)
        If (initTable = True) AndAlso (Not (Me.tableNiveles) Is Nothing) Then
            Me.tableNiveles.InitVars
        End If
        Me.tableLineas = CType(MyBase.Tables("Lineas"),LineasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableLineas) Is Nothing) Then
            Me.tableLineas.InitVars
        End If
        Me.tableSubLineas = CType(MyBase.Tables("SubLineas"),SubLineasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableSubLineas) Is Nothing) Then
            Me.tableSubLineas.InitVars
        End If
        Me.tableSubSubLineas = CType(MyBase.Tables("SubSubLineas"),SubSubLineasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableSubSubLineas) Is Nothing) Then
            Me.tableSubSubLineas.InitVars
        End If
        Me.relationLineas_SubLineas = Me.Relations("Lineas_SubLineas")
        Me.relationSubLineas_SubSubLineas = Me.Relations("SubLineas_SubSubLineas")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsEmisionCocina"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsEmisionCocina.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCabecera = New CabeceraDataTable()
        MyBase.Tables.Add(Me.tableCabecera)
        Me.tableNiveles = New NivelesDataTable()
        MyBase.Tables.Add(Me.tableNiveles)
        Me.tableLineas = New LineasDataTable()
        MyBase.Tables.Add(Me.tableLineas)
        Me.tableSubLineas = New SubLineasDataTable()
        MyBase.Tables.Add(Me.tableSubLineas)
        Me.tableSubSubLineas = New SubSubLineasDataTable()
        MyBase.Tables.Add(Me.tableSubSubLineas)
        Me.Relations.Add(New Global.System.Data.DataRelation("Cabecera_Niveles", New Global.System.Data.DataColumn() {Me.tableCabecera.IdEmisorColumn, Me.tableCabecera.Num_ComandaColumn}, New Global.System.Data.DataColumn() {Me.tableNiveles.IdEmisorColumn, Me.tableNiveles.NumComandaColumn}, False))
        Me.Relations.Add(New Global.System.Data.DataRelation("Niveles_Lineas", New Global.System.Data.DataColumn() {Me.tableNiveles.IdEmisorColumn, Me.tableNiveles.NivelColumn}, New Global.System.Data.DataColumn() {Me.tableLineas.IdEmisorColumn, Me.tableLineas.NivelColumn}, False))
        Me.relationLineas_SubLineas = New Global.System.Data.DataRelation("Lineas_SubLineas", New Global.System.Data.DataColumn() {Me.tableLineas.IdEmisorColumn, Me.tableLineas.IdLineaColumn}, New Global.System.Data.DataColumn() {Me.tableSubLineas.IdEmisorColumn, Me.tableSubLineas.IdLineaColumn}, False)
        Me.Relations.Add(Me.relationLineas_SubLineas)
        Me.relationSubLineas_SubSubLineas = New Global.System.Data.DataRelation("SubLineas_SubSubLineas", New Global.System.Data.DataColumn() {Me.tableSubLineas.IdEmisorColumn, Me.tableSubLineas.SubLineaColumn}, New Global.System.Data.DataColumn() {Me.tableSubSubLineas.IdEmisorColumn, Me.tableSubSubLineas.SubLineaColumn}, False)
        Me.Relations.Add(Me.relationSubLineas_SubSubLineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Serializable()>  _
    Partial Public Class CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of CabeceraRow)

        Private columnIdEmisor As Global.System.Data.DataColumn
        Private columnNum_Comanda As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnSalon_Barra As Global.System.Data.DataColumn
        Private columnComensales As Global.System.Data.DataColumn
        Private columnTipo_Comanda As Global.System.Data.DataColumn
        Private columnSuTurno As Global.System.Data.DataColumn
        Private columnFechaEmision As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property IdEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmisor
            End Get
        End Property

        Public ReadOnly Property Num_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Comanda
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Tipo_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comanda
            End Get
        End Property

        Public ReadOnly Property SuTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuTurno
            End Get
        End Property

        Public ReadOnly Property FechaEmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEmision
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CabeceraRow
            Get
                Return CType(Me.Rows(index),CabeceraRow)
            End Get
        End Property

        Public Overloads Sub AddCabeceraRow(ByVal row As CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCabeceraRow(ByVal IdEmisor As String, ByVal Num_Comanda As Decimal, ByVal Terminal As Decimal, ByVal Salon_Barra As Decimal, ByVal NumeroReferencia As Decimal, ByVal NombreSalon As String, ByVal NombreEmpleadoApertura As String, ByVal Comensales As Short, ByVal Tipo_Comanda As Integer, ByVal HoraAlta As Date, ByVal SuTurno As Short, ByVal HoraModificacion As Date, ByVal FechaEmision As Date) As CabeceraRow
            Dim rowCabeceraRow As CabeceraRow = CType(Me.NewRow,CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {IdEmisor, Num_Comanda, Terminal, Salon_Barra, NumeroReferencia, NombreSalon, NombreEmpleadoApertura, Comensales, Tipo_Comanda, HoraAlta, SuTurno, HoraModificacion, FechaEmision}
            rowCabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCabeceraRow)
            Return rowCabeceraRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CabeceraDataTable = CType(MyBase.Clone,CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdEmisor = MyBase.Columns("IdEmisor")
            Me.columnNum_Comanda = MyBase.Columns("Num_Comanda")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnTipo_Comanda = MyBase.Columns("Tipo_Comanda")
            Me.columnSuTurno = MyBase.Columns("SuTurno")
            Me.columnFechaEmision = MyBase.Columns("FechaEmision")
        End Sub

        Private Sub InitClass()
            Me.columnIdEmisor = New Global.System.Data.DataColumn("IdEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmisor)
            Me.columnNum_Comanda = New Global.System.Data.DataColumn("Num_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Comanda)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            MyBase.Columns.Add("NumeroReferencia", GetType(Decimal))
            MyBase.Columns.Add("NombreSalon", GetType(String))
            MyBase.Columns.Add("NombreEmpleadoApertura", GetType(String))
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnTipo_Comanda = New Global.System.Data.DataColumn("Tipo_Comanda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comanda)
            MyBase.Columns.Add("HoraAlta", GetType(Date))
            Me.columnSuTurno = New Global.System.Data.DataColumn("SuTurno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuTurno)
            MyBase.Columns.Add("HoraModificacion", GetType(Date))
            Me.columnFechaEmision = New Global.System.Data.DataColumn("FechaEmision", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEmision)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdEmisor, Me.columnNum_Comanda, Me.columnTerminal}, True))
            Me.columnIdEmisor.AllowDBNull = False
            Me.columnNum_Comanda.AllowDBNull = False
            Me.columnTerminal.AllowDBNull = False
            Me.columnSalon_Barra.AllowDBNull = False
            MyBase.Columns("NumeroReferencia").AllowDBNull = False
            MyBase.Columns("NombreSalon").AllowDBNull = False
            MyBase.Columns("NombreEmpleadoApertura").AllowDBNull = False
            Me.columnComensales.AllowDBNull = False
            Me.columnTipo_Comanda.AllowDBNull = False
            MyBase.Columns("HoraAlta").AllowDBNull = False
            Me.columnSuTurno.AllowDBNull = False
            MyBase.Columns("HoraModificacion").AllowDBNull = False
            Me.columnFechaEmision.AllowDBNull = False
        End Sub

        Public Function NewCabeceraRow() As CabeceraRow
            Return CType(Me.NewRow,CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CabeceraRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class NivelesDataTable
        Inherits Global.System.Data.TypedTableBase(Of NivelesRow)

        Private columnIdEmisor As Global.System.Data.DataColumn
        Private columnNumComanda As Global.System.Data.DataColumn
        Private columnNivel As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnEstado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Niveles"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property IdEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmisor
            End Get
        End Property

        Public ReadOnly Property NumComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumComanda
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As NivelesRow
            Get
                Return CType(Me.Rows(index),NivelesRow)
            End Get
        End Property

        Public Overloads Sub AddNivelesRow(ByVal row As NivelesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddNivelesRow(ByVal IdEmisor As String, ByVal NumComanda As Decimal, ByVal Nivel As Integer, ByVal Descripcion As String, ByVal Estado As Integer) As NivelesRow
            Dim rowNivelesRow As NivelesRow = CType(Me.NewRow,NivelesRow)
            Dim columnValuesArray() As Object = New Object() {IdEmisor, NumComanda, Nivel, Descripcion, Estado}
            rowNivelesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNivelesRow)
            Return rowNivelesRow
        End Function

        Public Function FindByIdEmisorNumComandaNivel(ByVal IdEmisor As String, ByVal NumComanda As Decimal, ByVal Nivel As Integer) As NivelesRow
            Return CType(Me.Rows.Find(New Object() {IdEmisor, NumComanda, Nivel}),NivelesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NivelesDataTable = CType(MyBase.Clone,NivelesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NivelesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdEmisor = MyBase.Columns("IdEmisor")
            Me.columnNumComanda = MyBase.Columns("NumComanda")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnEstado = MyBase.Columns("Estado")
        End Sub

        Private Sub InitClass()
            Me.columnIdEmisor = New Global.System.Data.DataColumn("IdEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmisor)
            Me.columnNumComanda = New Global.System.Data.DataColumn("NumComanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumComanda)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdEmisor, Me.columnNumComanda, Me.columnNivel}, True))
            Me.columnIdEmisor.AllowDBNull = False
            Me.columnNumComanda.AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            Me.columnEstado.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NivelesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NivelesRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineasRow)

        Private columnIdEmisor As Global.System.Data.DataColumn
        Private columnIdLinea As Global.System.Data.DataColumn
        Private columnNivel As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property IdEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmisor
            End Get
        End Property

        Public ReadOnly Property IdLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLinea
            End Get
        End Property

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LineasRow
            Get
                Return CType(Me.Rows(index),LineasRow)
            End Get
        End Property

        Public Overloads Sub AddLineasRow(ByVal row As LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineasRow(ByVal IdEmisor As String, ByVal IdLinea As Integer, ByVal Nivel As Integer, ByVal Unidades As Decimal, ByVal Descripcion As String, ByVal HoraAlta As Date, ByVal MinutosDesdeAltaHastaPasado As Short, ByVal EstadoLinea As Integer) As LineasRow
            Dim rowLineasRow As LineasRow = CType(Me.NewRow,LineasRow)
            Dim columnValuesArray() As Object = New Object() {IdEmisor, IdLinea, Nivel, Unidades, Descripcion, HoraAlta, MinutosDesdeAltaHastaPasado, EstadoLinea}
            rowLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineasRow)
            Return rowLineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineasDataTable = CType(MyBase.Clone,LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdEmisor = MyBase.Columns("IdEmisor")
            Me.columnIdLinea = MyBase.Columns("IdLinea")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdEmisor = New Global.System.Data.DataColumn("IdEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmisor)
            Me.columnIdLinea = New Global.System.Data.DataColumn("IdLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLinea)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            MyBase.Columns.Add("HoraAlta", GetType(Date))
            MyBase.Columns.Add("MinutosDesdeAltaHastaPasado", GetType(Short))
            MyBase.Columns.Add("EstadoLinea", GetType(Integer))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdEmisor, Me.columnIdLinea}, True))
            Me.columnIdEmisor.AllowDBNull = False
            Me.columnIdLinea.AllowDBNull = False
            Me.columnNivel.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
            MyBase.Columns("HoraAlta").AllowDBNull = False
            MyBase.Columns("MinutosDesdeAltaHastaPasado").AllowDBNull = False
            MyBase.Columns("EstadoLinea").AllowDBNull = False
        End Sub

        Public Function NewLineasRow() As LineasRow
            Return CType(Me.NewRow,LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineasRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class SubLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubLineasRow)

        Private columnIdEmisor As Global.System.Data.DataColumn
        Private columnIdLinea As Global.System.Data.DataColumn
        Private columnSubLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SubLineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property IdEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmisor
            End Get
        End Property

        Public ReadOnly Property IdLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdLinea
            End Get
        End Property

        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SubLineasRow
            Get
                Return CType(Me.Rows(index),SubLineasRow)
            End Get
        End Property

        Public Overloads Sub AddSubLineasRow(ByVal row As SubLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSubLineasRow(ByVal parentLineasRowByLineas_SubLineas As LineasRow, ByVal Unidades As Decimal, ByVal Descripcion As String) As SubLineasRow
            Dim rowSubLineasRow As SubLineasRow = CType(Me.NewRow,SubLineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Unidades, Descripcion}
            If (Not (parentLineasRowByLineas_SubLineas) Is Nothing) Then
                columnValuesArray(0) = parentLineasRowByLineas_SubLineas(0)
            End If
            If (Not (parentLineasRowByLineas_SubLineas) Is Nothing) Then
                columnValuesArray(1) = parentLineasRowByLineas_SubLineas(1)
            End If
            rowSubLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubLineasRow)
            Return rowSubLineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubLineasDataTable = CType(MyBase.Clone,SubLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubLineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdEmisor = MyBase.Columns("IdEmisor")
            Me.columnIdLinea = MyBase.Columns("IdLinea")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdEmisor = New Global.System.Data.DataColumn("IdEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmisor)
            Me.columnIdLinea = New Global.System.Data.DataColumn("IdLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdLinea)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdEmisor, Me.columnSubLinea}, True))
            Me.columnIdEmisor.AllowDBNull = False
            Me.columnIdLinea.AllowDBNull = False
            Me.columnSubLinea.AutoIncrement = True
            Me.columnSubLinea.AutoIncrementSeed = 1
            Me.columnSubLinea.AutoIncrementStep = 1
            Me.columnSubLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubLineasRow)
        End Function

    End Class

    <Global.System.Serializable()>  _
    Partial Public Class SubSubLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubSubLineasRow)

        Private columnIdEmisor As Global.System.Data.DataColumn
        Private columnSubLinea As Global.System.Data.DataColumn
        Private columnSubSubLinea As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SubSubLineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property IdEmisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmisor
            End Get
        End Property

        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        Public ReadOnly Property SubSubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubSubLinea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SubSubLineasRow
            Get
                Return CType(Me.Rows(index),SubSubLineasRow)
            End Get
        End Property

        Public Overloads Sub AddSubSubLineasRow(ByVal row As SubSubLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSubSubLineasRow(ByVal parentSubLineasRowBySubLineas_SubSubLineas As SubLineasRow, ByVal Unidades As Decimal, ByVal Descripcion As String) As SubSubLineasRow
            Dim rowSubSubLineasRow As SubSubLineasRow = CType(Me.NewRow,SubSubLineasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Unidades, Descripcion}
            If (Not (parentSubLineasRowBySubLineas_SubSubLineas) Is Nothing) Then
                columnValuesArray(0) = parentSubLineasRowBySubLineas_SubSubLineas(0)
            End If
            If (Not (parentSubLineasRowBySubLineas_SubSubLineas) Is Nothing) Then
                columnValuesArray(1) = parentSubLineasRowBySubLineas_SubSubLineas(1)
            End If
            rowSubSubLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubSubLineasRow)
            Return rowSubSubLineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubSubLineasDataTable = CType(MyBase.Clone,SubSubLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubSubLineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIdEmisor = MyBase.Columns("IdEmisor")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnSubSubLinea = MyBase.Columns("SubSubLinea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnIdEmisor = New Global.System.Data.DataColumn("IdEmisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmisor)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnSubSubLinea = New Global.System.Data.DataColumn("SubSubLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSubLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdEmisor, Me.columnSubSubLinea}, True))
            Me.columnIdEmisor.AllowDBNull = False
            Me.columnSubLinea.AllowDBNull = False
            Me.columnSubSubLinea.AutoIncrement = True
            Me.columnSubSubLinea.AutoIncrementSeed = 1
            Me.columnSubSubLinea.AutoIncrementStep = 1
            Me.columnSubSubLinea.AllowDBNull = False
            Me.columnUnidades.AllowDBNull = False
            Me.columnDescripcion.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubSubLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubSubLineasRow)
        End Function

    End Class

    Partial Public Class CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableCabecera As CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCabecera = CType(Me.Table,CabeceraDataTable)
        End Sub

        Public Property IdEmisor() As String
            Get
                Return CType(Me(Me.tableCabecera.IdEmisorColumn),String)
            End Get
            Set
                Me(Me.tableCabecera.IdEmisorColumn) = value
            End Set
        End Property

        Public Property Num_Comanda() As Decimal
            Get
                Return CType(Me(Me.tableCabecera.Num_ComandaColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabecera.Num_ComandaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableCabecera.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabecera.TerminalColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Return CType(Me(Me.tableCabecera.Salon_BarraColumn),Decimal)
            End Get
            Set
                Me(Me.tableCabecera.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property NumeroReferencia() As Decimal
            Get
                Return CType(Me("NumeroReferencia"),Decimal)
            End Get
            Set
                Me("NumeroReferencia") = value
            End Set
        End Property

        Public Property NombreSalon() As String
            Get
                Return CType(Me("NombreSalon"),String)
            End Get
            Set
                Me("NombreSalon") = value
            End Set
        End Property

        Public Property NombreEmpleadoApertura() As String
            Get
                Return CType(Me("NombreEmpleadoApertura"),String)
            End Get
            Set
                Me("NombreEmpleadoApertura") = value
            End Set
        End Property

        Public Property Comensales() As Short
            Get
                Return CType(Me(Me.tableCabecera.ComensalesColumn),Short)
            End Get
            Set
                Me(Me.tableCabecera.ComensalesColumn) = value
            End Set
        End Property

        Public Property Tipo_Comanda() As Integer
            Get
                Return CType(Me(Me.tableCabecera.Tipo_ComandaColumn),Integer)
            End Get
            Set
                Me(Me.tableCabecera.Tipo_ComandaColumn) = value
            End Set
        End Property

        Public Property HoraAlta() As Date
            Get
                Return CType(Me("HoraAlta"),Date)
            End Get
            Set
                Me("HoraAlta") = value
            End Set
        End Property

        Public Property SuTurno() As Short
            Get
                Return CType(Me(Me.tableCabecera.SuTurnoColumn),Short)
            End Get
            Set
                Me(Me.tableCabecera.SuTurnoColumn) = value
            End Set
        End Property

        Public Property HoraModificacion() As Date
            Get
                Return CType(Me("HoraModificacion"),Date)
            End Get
            Set
                Me("HoraModificacion") = value
            End Set
        End Property

        Public Property FechaEmision() As Date
            Get
                Return CType(Me(Me.tableCabecera.FechaEmisionColumn),Date)
            End Get
            Set
                Me(Me.tableCabecera.FechaEmisionColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class NivelesRow
        Inherits Global.System.Data.DataRow

        Private tableNiveles As NivelesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNiveles = CType(Me.Table,NivelesDataTable)
        End Sub

        Public Property IdEmisor() As String
            Get
                Return CType(Me(Me.tableNiveles.IdEmisorColumn),String)
            End Get
            Set
                Me(Me.tableNiveles.IdEmisorColumn) = value
            End Set
        End Property

        Public Property NumComanda() As Decimal
            Get
                Return CType(Me(Me.tableNiveles.NumComandaColumn),Decimal)
            End Get
            Set
                Me(Me.tableNiveles.NumComandaColumn) = value
            End Set
        End Property

        Public Property Nivel() As Integer
            Get
                Return CType(Me(Me.tableNiveles.NivelColumn),Integer)
            End Get
            Set
                Me(Me.tableNiveles.NivelColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableNiveles.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableNiveles.DescripcionColumn) = value
            End Set
        End Property

        Public Property Estado() As Integer
            Get
                Return CType(Me(Me.tableNiveles.EstadoColumn),Integer)
            End Get
            Set
                Me(Me.tableNiveles.EstadoColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class LineasRow
        Inherits Global.System.Data.DataRow

        Private tableLineas As LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineas = CType(Me.Table,LineasDataTable)
        End Sub

        Public Property IdEmisor() As String
            Get
                Return CType(Me(Me.tableLineas.IdEmisorColumn),String)
            End Get
            Set
                Me(Me.tableLineas.IdEmisorColumn) = value
            End Set
        End Property

        Public Property IdLinea() As Integer
            Get
                Return CType(Me(Me.tableLineas.IdLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableLineas.IdLineaColumn) = value
            End Set
        End Property

        Public Property Nivel() As Integer
            Get
                Return CType(Me(Me.tableLineas.NivelColumn),Integer)
            End Get
            Set
                Me(Me.tableLineas.NivelColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableLineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableLineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property HoraAlta() As Date
            Get
                Return CType(Me("HoraAlta"),Date)
            End Get
            Set
                Me("HoraAlta") = value
            End Set
        End Property

        Public Property MinutosDesdeAltaHastaPasado() As Short
            Get
                Return CType(Me("MinutosDesdeAltaHastaPasado"),Short)
            End Get
            Set
                Me("MinutosDesdeAltaHastaPasado") = value
            End Set
        End Property

        Public Property EstadoLinea() As Integer
            Get
                Return CType(Me("EstadoLinea"),Integer)
            End Get
            Set
                Me("EstadoLinea") = value
            End Set
        End Property

    End Class

    Partial Public Class SubLineasRow
        Inherits Global.System.Data.DataRow

        Private tableSubLineas As SubLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubLineas = CType(Me.Table,SubLineasDataTable)
        End Sub

        Public Property IdEmisor() As String
            Get
                Return CType(Me(Me.tableSubLineas.IdEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSubLineas.IdEmisorColumn) = value
            End Set
        End Property

        Public Property IdLinea() As Integer
            Get
                Return CType(Me(Me.tableSubLineas.IdLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableSubLineas.IdLineaColumn) = value
            End Set
        End Property

        Public Property SubLinea() As Integer
            Get
                Return CType(Me(Me.tableSubLineas.SubLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableSubLineas.SubLineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableSubLineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSubLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableSubLineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableSubLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property LineasRow() As LineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Lineas_SubLineas")),LineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Lineas_SubLineas"))
            End Set
        End Property

    End Class

    Partial Public Class SubSubLineasRow
        Inherits Global.System.Data.DataRow

        Private tableSubSubLineas As SubSubLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubSubLineas = CType(Me.Table,SubSubLineasDataTable)
        End Sub

        Public Property IdEmisor() As String
            Get
                Return CType(Me(Me.tableSubSubLineas.IdEmisorColumn),String)
            End Get
            Set
                Me(Me.tableSubSubLineas.IdEmisorColumn) = value
            End Set
        End Property

        Public Property SubLinea() As Integer
            Get
                Return CType(Me(Me.tableSubSubLineas.SubLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableSubSubLineas.SubLineaColumn) = value
            End Set
        End Property

        Public Property SubSubLinea() As Integer
            Get
                Return CType(Me(Me.tableSubSubLineas.SubSubLineaColumn),Integer)
            End Get
            Set
                Me(Me.tableSubSubLineas.SubSubLineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Return CType(Me(Me.tableSubSubLineas.UnidadesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSubSubLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Return CType(Me(Me.tableSubSubLineas.DescripcionColumn),String)
            End Get
            Set
                Me(Me.tableSubSubLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property SubLineasRow() As SubLineasRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SubLineas_SubSubLineas")),SubLineasRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SubLineas_SubSubLineas"))
            End Set
        End Property

    End Class

End Class

Partial Public Class DSRecursosRed
    Inherits Global.System.Data.DataSet

    Private tableRecursosRed As RecursosRedDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        Me.InitVars(False)
    End Sub

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RecursosRed() As RecursosRedDataTable
        Get
            Return Me.tableRecursosRed
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSRecursosRed = CType(MyBase.Clone,DSRecursosRed)
        cln.InitVars
        Return cln
    End Function

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRecursosRed = CType(MyBase.Tables("RecursosRed"),RecursosRedDataTable)
        If (initTable = True) AndAlso (Not (Me.tableRecursosRed) Is Nothing) Then
            Me.tableRecursosRed.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DSRecursosRed"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSRecursosRed.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRecursosRed = New RecursosRedDataTable()
        MyBase.Tables.Add(Me.tableRecursosRed)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Serializable()>  _
    Partial Public Class RecursosRedDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecursosRedRow)

        Private columnRecurso As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RecursosRed"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property RecursoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurso
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RecursosRedRow
            Get
                Return CType(Me.Rows(index),RecursosRedRow)
            End Get
        End Property

        Public Overloads Sub AddRecursosRedRow(ByVal row As RecursosRedRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRecursosRedRow(ByVal Recurso As String) As RecursosRedRow
            Dim rowRecursosRedRow As RecursosRedRow = CType(Me.NewRow,RecursosRedRow)
            Dim columnValuesArray() As Object = New Object() {Recurso}
            rowRecursosRedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRecursosRedRow)
            Return rowRecursosRedRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RecursosRedDataTable = CType(MyBase.Clone,RecursosRedDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RecursosRedDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRecurso = MyBase.Columns("Recurso")
        End Sub

        Private Sub InitClass()
            Me.columnRecurso = New Global.System.Data.DataColumn("Recurso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecurso)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecurso}, True))
            Me.columnRecurso.AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RecursosRedRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RecursosRedRow)
        End Function

    End Class

    Partial Public Class RecursosRedRow
        Inherits Global.System.Data.DataRow

        Private tableRecursosRed As RecursosRedDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecursosRed = CType(Me.Table,RecursosRedDataTable)
        End Sub

        Public Property Recurso() As String
            Get
                Return CType(Me(Me.tableRecursosRed.RecursoColumn),String)
            End Get
            Set
                Me(Me.tableRecursosRed.RecursoColumn) = value
            End Set
        End Property

    End Class

End Class
