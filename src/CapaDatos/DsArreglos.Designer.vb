Option Strict Off
Option Explicit On

' Typed DataSet DsArreglos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsArreglos
    Inherits Global.System.Data.DataSet

    Private tableArreglos As ArreglosDataTable

    Private tableArreglos_Lineas As Arreglos_LineasDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Arreglos() As ArreglosDataTable
        Get
            Return Me.tableArreglos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Arreglos_Lineas() As Arreglos_LineasDataTable
        Get
            Return Me.tableArreglos_Lineas
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsArreglos = CType(MyBase.Clone,DsArreglos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArreglos = CType(MyBase.Tables("Arreglos"),ArreglosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArreglos) Is Nothing) Then
                Me.tableArreglos.InitVars
            End If
        End If
        Me.tableArreglos_Lineas = CType(MyBase.Tables("Arreglos_Lineas"),Arreglos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArreglos_Lineas) Is Nothing) Then
                Me.tableArreglos_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsArreglos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsArreglos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArreglos = New ArreglosDataTable()
        MyBase.Tables.Add(Me.tableArreglos)
        Me.tableArreglos_Lineas = New Arreglos_LineasDataTable()
        MyBase.Tables.Add(Me.tableArreglos_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ArreglosRowChangeEventHandler(ByVal sender As Object, ByVal e As ArreglosRowChangeEvent)

    Public Delegate Sub Arreglos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Arreglos_LineasRowChangeEvent)

    Partial Public Class ArreglosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArreglosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnModista As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnFecha_Entrega As Global.System.Data.DataColumn

        Private columnEstado As Global.System.Data.DataColumn

        Private columnPasado_A_Comanda As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Arreglos"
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

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property ModistaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModista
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Fecha_EntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Entrega
            End Get
        End Property

        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property

        Public ReadOnly Property Pasado_A_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasado_A_Comanda
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ArreglosRow
            Get
                Return CType(Me.Rows(index),ArreglosRow)
            End Get
        End Property

        Public Event ArreglosRowChanging As ArreglosRowChangeEventHandler

        Public Event ArreglosRowChanged As ArreglosRowChangeEventHandler

        Public Event ArreglosRowDeleting As ArreglosRowChangeEventHandler

        Public Event ArreglosRowDeleted As ArreglosRowChangeEventHandler

        Public Overloads Sub AddArreglosRow(ByVal row As ArreglosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArreglosRow(ByVal Codigo As Decimal, ByVal Modista As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Fecha As Date, ByVal Fecha_Entrega As Date, ByVal Estado As Decimal, ByVal Pasado_A_Comanda As Boolean) As ArreglosRow
            Dim rowArreglosRow As ArreglosRow = CType(Me.NewRow,ArreglosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Modista, Codigo_Cliente, Nombre_Cliente, Fecha, Fecha_Entrega, Estado, Pasado_A_Comanda}
            rowArreglosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArreglosRow)
            Return rowArreglosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ArreglosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ArreglosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArreglosDataTable = CType(MyBase.Clone,ArreglosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArreglosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnModista = MyBase.Columns("Modista")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnFecha_Entrega = MyBase.Columns("Fecha_Entrega")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnPasado_A_Comanda = MyBase.Columns("Pasado_A_Comanda")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnModista = New Global.System.Data.DataColumn("Modista", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModista)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnFecha_Entrega = New Global.System.Data.DataColumn("Fecha_Entrega", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Entrega)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnPasado_A_Comanda = New Global.System.Data.DataColumn("Pasado_A_Comanda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasado_A_Comanda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewArreglosRow() As ArreglosRow
            Return CType(Me.NewRow,ArreglosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ArreglosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ArreglosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ArreglosRowChanged(Me, New ArreglosRowChangeEvent(CType(e.Row,ArreglosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ArreglosRowChanging(Me, New ArreglosRowChangeEvent(CType(e.Row,ArreglosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ArreglosRowDeleted(Me, New ArreglosRowChangeEvent(CType(e.Row,ArreglosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ArreglosRowDeleting(Me, New ArreglosRowChangeEvent(CType(e.Row,ArreglosRow), e.Action))
        End Sub

        Public Sub RemoveArreglosRow(ByVal row As ArreglosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ArreglosRow
        Inherits Global.System.Data.DataRow

        Private tableArreglos As ArreglosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArreglos = CType(Me.Table,ArreglosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArreglos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Arreglos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos.CodigoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArreglos.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Arreglos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableArreglos.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'Arreglos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArreglos.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Arreglos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos.FechaColumn) = value
            End Set
        End Property

        Public Property Fecha_Entrega() As Date
            Get
                Try 
                    Return CType(Me(Me.tableArreglos.Fecha_EntregaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Entrega' in table 'Arreglos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos.Fecha_EntregaColumn) = value
            End Set
        End Property

        Public Property Estado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArreglos.EstadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado' in table 'Arreglos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos.EstadoColumn) = value
            End Set
        End Property

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableArreglos.Nombre_ClienteColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableArreglos.FechaColumn)
        End Function
    End Class

    Public Class ArreglosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ArreglosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ArreglosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ArreglosRow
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

    Partial Public Class Arreglos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Arreglos_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnPrecio_Manual As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Arreglos_Lineas"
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Precio_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Manual
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Arreglos_LineasRow
            Get
                Return CType(Me.Rows(index),Arreglos_LineasRow)
            End Get
        End Property

        Public Event Arreglos_LineasRowChanging As Arreglos_LineasRowChangeEventHandler

        Public Event Arreglos_LineasRowChanged As Arreglos_LineasRowChangeEventHandler

        Public Event Arreglos_LineasRowDeleting As Arreglos_LineasRowChangeEventHandler

        Public Event Arreglos_LineasRowDeleted As Arreglos_LineasRowChangeEventHandler

        Public Overloads Sub AddArreglos_LineasRow(ByVal row As Arreglos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddArreglos_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Precio As Decimal, ByVal Precio_Manual As Boolean, ByVal Observaciones As String) As Arreglos_LineasRow
            Dim rowArreglos_LineasRow As Arreglos_LineasRow = CType(Me.NewRow,Arreglos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, PLU, Descripcion, Precio, Precio_Manual, Observaciones}
            rowArreglos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArreglos_LineasRow)
            Return rowArreglos_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Arreglos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Arreglos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Arreglos_LineasDataTable = CType(MyBase.Clone,Arreglos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Arreglos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnPrecio_Manual = MyBase.Columns("Precio_Manual")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnPrecio_Manual = New Global.System.Data.DataColumn("Precio_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Manual)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewArreglos_LineasRow() As Arreglos_LineasRow
            Return CType(Me.NewRow,Arreglos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Arreglos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Arreglos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Arreglos_LineasRowChanged(Me, New Arreglos_LineasRowChangeEvent(CType(e.Row,Arreglos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Arreglos_LineasRowChanging(Me, New Arreglos_LineasRowChangeEvent(CType(e.Row,Arreglos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Arreglos_LineasRowDeleted(Me, New Arreglos_LineasRowChangeEvent(CType(e.Row,Arreglos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Arreglos_LineasRowDeleting(Me, New Arreglos_LineasRowChangeEvent(CType(e.Row,Arreglos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveArreglos_LineasRow(ByVal row As Arreglos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Arreglos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableArreglos_Lineas As Arreglos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArreglos_Lineas = CType(Me.Table,Arreglos_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArreglos_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Arreglos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArreglos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Arreglos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArreglos_Lineas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Arreglos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos_Lineas.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableArreglos_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Arreglos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArreglos_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Arreglos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Precio_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableArreglos_Lineas.Precio_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Manual' in table 'Arreglos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos_Lineas.Precio_ManualColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableArreglos_Lineas.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Arreglos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArreglos_Lineas.ObservacionesColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableArreglos_Lineas.DescripcionColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableArreglos_Lineas.PrecioColumn)
        End Function
    End Class

    Public Class Arreglos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Arreglos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Arreglos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Arreglos_LineasRow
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
End Class
