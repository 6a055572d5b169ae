Option Strict Off
Option Explicit On

' Typed DataSet DsTratamientos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsTratamientos
    Inherits Global.System.Data.DataSet

    Private tableTratamientos_Lineas As Tratamientos_LineasDataTable
    Private tableTratamientos As TratamientosDataTable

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
    Public ReadOnly Property Tratamientos_Lineas() As Tratamientos_LineasDataTable
        Get
            Return Me.tableTratamientos_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tratamientos() As TratamientosDataTable
        Get
            Return Me.tableTratamientos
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
        Dim cln As DsTratamientos = CType(MyBase.Clone,DsTratamientos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTratamientos_Lineas = CType(MyBase.Tables("Tratamientos_Lineas"),Tratamientos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTratamientos_Lineas) Is Nothing) Then
                Me.tableTratamientos_Lineas.InitVars
            End If
        End If
        Me.tableTratamientos = CType(MyBase.Tables("Tratamientos"),TratamientosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTratamientos) Is Nothing) Then
                Me.tableTratamientos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTratamientos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTratamientos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTratamientos_Lineas = New Tratamientos_LineasDataTable()
        MyBase.Tables.Add(Me.tableTratamientos_Lineas)
        Me.tableTratamientos = New TratamientosDataTable()
        MyBase.Tables.Add(Me.tableTratamientos)
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_Tratamientos_Lineas_Tratamientos", New Global.System.Data.DataColumn() {Me.tableTratamientos.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTratamientos_Lineas.CodigoColumn}, false))
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Tratamientos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Tratamientos_LineasRowChangeEvent)

    Partial Public Class Tratamientos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tratamientos_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tratamientos_Lineas"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Tratamientos_LineasRow
            Get
                Return CType(Me.Rows(index),Tratamientos_LineasRow)
            End Get
        End Property

        Public Event Tratamientos_LineasRowChanging As Tratamientos_LineasRowChangeEventHandler

        Public Event Tratamientos_LineasRowChanged As Tratamientos_LineasRowChangeEventHandler

        Public Event Tratamientos_LineasRowDeleting As Tratamientos_LineasRowChangeEventHandler

        Public Event Tratamientos_LineasRowDeleted As Tratamientos_LineasRowChangeEventHandler

        Public Overloads Sub AddTratamientos_LineasRow(ByVal row As Tratamientos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTratamientos_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal PVP1 As Decimal, ByVal PVP2 As Decimal, ByVal PVP3 As Decimal, ByVal PVP4 As Decimal, ByVal PVP5 As Decimal) As Tratamientos_LineasRow
            Dim rowTratamientos_LineasRow As Tratamientos_LineasRow = CType(Me.NewRow,Tratamientos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, PVP1, PVP2, PVP3, PVP4, PVP5}
            rowTratamientos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTratamientos_LineasRow)
            Return rowTratamientos_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Tratamientos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Tratamientos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tratamientos_LineasDataTable = CType(MyBase.Clone,Tratamientos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tratamientos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewTratamientos_LineasRow() As Tratamientos_LineasRow
            Return CType(Me.NewRow,Tratamientos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tratamientos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tratamientos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tratamientos_LineasRowChanged(Me, New Tratamientos_LineasRowChangeEvent(CType(e.Row,Tratamientos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tratamientos_LineasRowChanging(Me, New Tratamientos_LineasRowChangeEvent(CType(e.Row,Tratamientos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tratamientos_LineasRowDeleted(Me, New Tratamientos_LineasRowChangeEvent(CType(e.Row,Tratamientos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tratamientos_LineasRowDeleting(Me, New Tratamientos_LineasRowChangeEvent(CType(e.Row,Tratamientos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveTratamientos_LineasRow(ByVal row As Tratamientos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tratamientos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableTratamientos_Lineas As Tratamientos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTratamientos_Lineas = CType(Me.Table,Tratamientos_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tratamientos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Tratamientos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Tratamientos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos_Lineas.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'Tratamientos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos_Lineas.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos_Lineas.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'Tratamientos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos_Lineas.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos_Lineas.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'Tratamientos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos_Lineas.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos_Lineas.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'Tratamientos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos_Lineas.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos_Lineas.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'Tratamientos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos_Lineas.PVP5Column) = value
            End Set
        End Property
    End Class

    Public Class Tratamientos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tratamientos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tratamientos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tratamientos_LineasRow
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
    Public Delegate Sub TratamientosRowChangeEventHandler(ByVal sender As Object, ByVal e As TratamientosRowChangeEvent)

    Partial Public Class TratamientosDataTable
        Inherits Global.System.Data.TypedTableBase(Of TratamientosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnAplicarDtoGeneralDelArticulo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Tratamientos"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property AplicarDtoGeneralDelArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicarDtoGeneralDelArticulo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TratamientosRow
            Get
                Return CType(Me.Rows(index),TratamientosRow)
            End Get
        End Property

        Public Event TratamientosRowChanging As TratamientosRowChangeEventHandler

        Public Event TratamientosRowChanged As TratamientosRowChangeEventHandler

        Public Event TratamientosRowDeleting As TratamientosRowChangeEventHandler

        Public Event TratamientosRowDeleted As TratamientosRowChangeEventHandler

        Public Overloads Sub AddTratamientosRow(ByVal row As TratamientosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTratamientosRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal AplicarDtoGeneralDelArticulo As Boolean) As TratamientosRow
            Dim rowTratamientosRow As TratamientosRow = CType(Me.NewRow,TratamientosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, AplicarDtoGeneralDelArticulo}
            rowTratamientosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTratamientosRow)
            Return rowTratamientosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As TratamientosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TratamientosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TratamientosDataTable = CType(MyBase.Clone,TratamientosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TratamientosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnAplicarDtoGeneralDelArticulo = MyBase.Columns("AplicarDtoGeneralDelArticulo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnAplicarDtoGeneralDelArticulo = New Global.System.Data.DataColumn("AplicarDtoGeneralDelArticulo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicarDtoGeneralDelArticulo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewTratamientosRow() As TratamientosRow
            Return CType(Me.NewRow,TratamientosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TratamientosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TratamientosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TratamientosRowChanged(Me, New TratamientosRowChangeEvent(CType(e.Row,TratamientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TratamientosRowChanging(Me, New TratamientosRowChangeEvent(CType(e.Row,TratamientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TratamientosRowDeleted(Me, New TratamientosRowChangeEvent(CType(e.Row,TratamientosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TratamientosRowDeleting(Me, New TratamientosRowChangeEvent(CType(e.Row,TratamientosRow), e.Action))
        End Sub

        Public Sub RemoveTratamientosRow(ByVal row As TratamientosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TratamientosRow
        Inherits Global.System.Data.DataRow
        Private tableTratamientos As TratamientosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTratamientos = CType(Me.Table,TratamientosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTratamientos.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableTratamientos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTratamientos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTratamientos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AplicarDtoGeneralDelArticulo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTratamientos.AplicarDtoGeneralDelArticuloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarDtoGeneralDelArticulo' in table 'Tratamientos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTratamientos.AplicarDtoGeneralDelArticuloColumn) = value
            End Set
        End Property

        Public Function IsAplicarDtoGeneralDelArticuloNull() As Boolean
            Return Me.IsNull(Me.tableTratamientos.AplicarDtoGeneralDelArticuloColumn)
        End Function

        Public Sub SetAplicarDtoGeneralDelArticuloNull()
            Me(Me.tableTratamientos.AplicarDtoGeneralDelArticuloColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class TratamientosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As TratamientosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TratamientosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TratamientosRow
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
