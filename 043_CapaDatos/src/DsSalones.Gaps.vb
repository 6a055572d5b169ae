Option Strict Off
Option Explicit On

' Gaps of the typed DataSet DsSalones: the members, row classes and events that the
' designer pieces of the first commit name but no file holds, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsSalones
    Inherits Global.System.Data.DataSet

    Private tableSalones As SalonesDataTable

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
    Public ReadOnly Property Salones() As SalonesDataTable
        Get
            Return Me.tableSalones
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
        Dim cln As DsSalones = CType(MyBase.Clone,DsSalones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSalones = CType(MyBase.Tables("Salones"),SalonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalones) Is Nothing) Then
                Me.tableSalones.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSalones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSalones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSalones = New SalonesDataTable()
        MyBase.Tables.Add(Me.tableSalones)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub SalonesRowChangeEventHandler(ByVal sender As Object, ByVal e As SalonesRowChangeEvent)

    Partial Public Class SalonesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalonesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnMesa_Inicial As Global.System.Data.DataColumn

        Private columnMesa_Final As Global.System.Data.DataColumn

        Private columnPedir_Comensales As Global.System.Data.DataColumn

        Private columnRecargo As Global.System.Data.DataColumn

        Private columnEntrada_Por_Neveles As Global.System.Data.DataColumn

        Private columnVisualizacion_Por_Niveles As Global.System.Data.DataColumn

        Private columnUsar_Solo_Mesas_Rango As Global.System.Data.DataColumn

        Private columnObligatorio_EntrarComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Salones"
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

        Public ReadOnly Property Mesa_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa_Inicial
            End Get
        End Property

        Public ReadOnly Property Mesa_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa_Final
            End Get
        End Property

        Public ReadOnly Property Pedir_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Comensales
            End Get
        End Property

        Public ReadOnly Property RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo
            End Get
        End Property

        Public ReadOnly Property Entrada_Por_NevelesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada_Por_Neveles
            End Get
        End Property

        Public ReadOnly Property Visualizacion_Por_NivelesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizacion_Por_Niveles
            End Get
        End Property

        Public ReadOnly Property Usar_Solo_Mesas_RangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsar_Solo_Mesas_Rango
            End Get
        End Property

        Public ReadOnly Property Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatorio_EntrarComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SalonesRow
            Get
                Return CType(Me.Rows(index),SalonesRow)
            End Get
        End Property

        Public Event SalonesRowChanging As SalonesRowChangeEventHandler

        Public Event SalonesRowChanged As SalonesRowChangeEventHandler

        Public Event SalonesRowDeleting As SalonesRowChangeEventHandler

        Public Event SalonesRowDeleted As SalonesRowChangeEventHandler

        Public Overloads Sub AddSalonesRow(ByVal row As SalonesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSalonesRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Mesa_Inicial As Decimal, ByVal Mesa_Final As Decimal, ByVal Pedir_Comensales As Decimal, ByVal Recargo As Decimal, ByVal Entrada_Por_Neveles As Boolean, ByVal Visualizacion_Por_Niveles As Boolean, ByVal Usar_Solo_Mesas_Rango As Boolean, ByVal Obligatorio_EntrarComensales As Boolean) As SalonesRow
            Dim rowSalonesRow As SalonesRow = CType(Me.NewRow,SalonesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Mesa_Inicial, Mesa_Final, Pedir_Comensales, Recargo, Entrada_Por_Neveles, Visualizacion_Por_Niveles, Usar_Solo_Mesas_Rango, Obligatorio_EntrarComensales}
            rowSalonesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalonesRow)
            Return rowSalonesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As SalonesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),SalonesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalonesDataTable = CType(MyBase.Clone,SalonesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalonesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnMesa_Inicial = MyBase.Columns("Mesa_Inicial")
            Me.columnMesa_Final = MyBase.Columns("Mesa_Final")
            Me.columnPedir_Comensales = MyBase.Columns("Pedir_Comensales")
            Me.columnRecargo = MyBase.Columns("Recargo")
            Me.columnEntrada_Por_Neveles = MyBase.Columns("Entrada_Por_Neveles")
            Me.columnVisualizacion_Por_Niveles = MyBase.Columns("Visualizacion_Por_Niveles")
            Me.columnUsar_Solo_Mesas_Rango = MyBase.Columns("Usar_Solo_Mesas_Rango")
            Me.columnObligatorio_EntrarComensales = MyBase.Columns("Obligatorio_EntrarComensales")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnMesa_Inicial = New Global.System.Data.DataColumn("Mesa_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa_Inicial)
            Me.columnMesa_Final = New Global.System.Data.DataColumn("Mesa_Final", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa_Final)
            Me.columnPedir_Comensales = New Global.System.Data.DataColumn("Pedir_Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Comensales)
            Me.columnRecargo = New Global.System.Data.DataColumn("Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo)
            Me.columnEntrada_Por_Neveles = New Global.System.Data.DataColumn("Entrada_Por_Neveles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada_Por_Neveles)
            Me.columnVisualizacion_Por_Niveles = New Global.System.Data.DataColumn("Visualizacion_Por_Niveles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizacion_Por_Niveles)
            Me.columnUsar_Solo_Mesas_Rango = New Global.System.Data.DataColumn("Usar_Solo_Mesas_Rango", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsar_Solo_Mesas_Rango)
            Me.columnObligatorio_EntrarComensales = New Global.System.Data.DataColumn("Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatorio_EntrarComensales)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewSalonesRow() As SalonesRow
            Return CType(Me.NewRow,SalonesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalonesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalonesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalonesRowChanged(Me, New SalonesRowChangeEvent(CType(e.Row,SalonesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalonesRowChanging(Me, New SalonesRowChangeEvent(CType(e.Row,SalonesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SalonesRowDeleted(Me, New SalonesRowChangeEvent(CType(e.Row,SalonesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SalonesRowDeleting(Me, New SalonesRowChangeEvent(CType(e.Row,SalonesRow), e.Action))
        End Sub

        Public Sub RemoveSalonesRow(ByVal row As SalonesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SalonesRow
        Inherits Global.System.Data.DataRow

        Private tableSalones As SalonesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalones = CType(Me.Table,SalonesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.DescripcionColumn) = value
            End Set
        End Property

        Public Property Mesa_Inicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Mesa_InicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa_Inicial' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Mesa_InicialColumn) = value
            End Set
        End Property

        Public Property Mesa_Final() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Mesa_FinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa_Final' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Mesa_FinalColumn) = value
            End Set
        End Property

        Public Property Pedir_Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Pedir_ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Comensales' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Pedir_ComensalesColumn) = value
            End Set
        End Property

        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.RecargoColumn) = value
            End Set
        End Property

        Public Property Entrada_Por_Neveles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Entrada_Por_NevelesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada_Por_Neveles' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Entrada_Por_NevelesColumn) = value
            End Set
        End Property

        Public Property Visualizacion_Por_Niveles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Visualizacion_Por_NivelesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizacion_Por_Niveles' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Visualizacion_Por_NivelesColumn) = value
            End Set
        End Property

        Public Property Usar_Solo_Mesas_Rango() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Usar_Solo_Mesas_RangoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usar_Solo_Mesas_Rango' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Usar_Solo_Mesas_RangoColumn) = value
            End Set
        End Property

        Public Property Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatorio_EntrarComensales' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSalones.DescripcionColumn)
        End Function
    End Class

    Public Class SalonesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SalonesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SalonesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SalonesRow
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
