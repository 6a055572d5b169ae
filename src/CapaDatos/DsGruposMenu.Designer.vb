Option Strict Off
Option Explicit On

' Typed DataSet DsGruposMenu: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsGruposMenu
    Inherits Global.System.Data.DataSet

    Private tableGruposMenu As GruposMenuDataTable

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
    Public ReadOnly Property GruposMenu() As GruposMenuDataTable
        Get
            Return Me.tableGruposMenu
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
        Dim cln As DsGruposMenu = CType(MyBase.Clone,DsGruposMenu)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGruposMenu = CType(MyBase.Tables("GruposMenu"),GruposMenuDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGruposMenu) Is Nothing) Then
                Me.tableGruposMenu.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsGruposMenu"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsGruposMenu.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGruposMenu = New GruposMenuDataTable()
        MyBase.Tables.Add(Me.tableGruposMenu)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub GruposMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As GruposMenuRowChangeEvent)

    Partial Public Class GruposMenuDataTable
        Inherits Global.System.Data.TypedTableBase(Of GruposMenuRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTextoLinea1 As Global.System.Data.DataColumn

        Private columnTextoLinea2 As Global.System.Data.DataColumn

        Private columnTextoLinea3 As Global.System.Data.DataColumn

        Private columnDescripAbreviada As Global.System.Data.DataColumn

        Private columnColorFondo As Global.System.Data.DataColumn

        Private columnColorLetra As Global.System.Data.DataColumn

        Private columnGrafico As Global.System.Data.DataColumn

        Private columnDescripcionIdioma2 As Global.System.Data.DataColumn

        Private columnDescripcionIdioma3 As Global.System.Data.DataColumn

        Private columnDescripcionIdioma4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "GruposMenu"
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

        Public ReadOnly Property TextoLinea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoLinea1
            End Get
        End Property

        Public ReadOnly Property TextoLinea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoLinea2
            End Get
        End Property

        Public ReadOnly Property TextoLinea3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoLinea3
            End Get
        End Property

        Public ReadOnly Property DescripAbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripAbreviada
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

        Public ReadOnly Property GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrafico
            End Get
        End Property

        Public ReadOnly Property DescripcionIdioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionIdioma2
            End Get
        End Property

        Public ReadOnly Property DescripcionIdioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionIdioma3
            End Get
        End Property

        Public ReadOnly Property DescripcionIdioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionIdioma4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As GruposMenuRow
            Get
                Return CType(Me.Rows(index),GruposMenuRow)
            End Get
        End Property

        Public Event GruposMenuRowChanging As GruposMenuRowChangeEventHandler

        Public Event GruposMenuRowChanged As GruposMenuRowChangeEventHandler

        Public Event GruposMenuRowDeleting As GruposMenuRowChangeEventHandler

        Public Event GruposMenuRowDeleted As GruposMenuRowChangeEventHandler

        Public Overloads Sub AddGruposMenuRow(ByVal row As GruposMenuRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddGruposMenuRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal TextoLinea1 As String, ByVal TextoLinea2 As String, ByVal TextoLinea3 As String, ByVal DescripAbreviada As String, ByVal ColorFondo As Integer, ByVal ColorLetra As Integer, ByVal Grafico As String, ByVal DescripcionIdioma2 As String, ByVal DescripcionIdioma3 As String, ByVal DescripcionIdioma4 As String) As GruposMenuRow
            Dim rowGruposMenuRow As GruposMenuRow = CType(Me.NewRow,GruposMenuRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, TextoLinea1, TextoLinea2, TextoLinea3, DescripAbreviada, ColorFondo, ColorLetra, Grafico, DescripcionIdioma2, DescripcionIdioma3, DescripcionIdioma4}
            rowGruposMenuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGruposMenuRow)
            Return rowGruposMenuRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As GruposMenuRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),GruposMenuRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GruposMenuDataTable = CType(MyBase.Clone,GruposMenuDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GruposMenuDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTextoLinea1 = MyBase.Columns("TextoLinea1")
            Me.columnTextoLinea2 = MyBase.Columns("TextoLinea2")
            Me.columnTextoLinea3 = MyBase.Columns("TextoLinea3")
            Me.columnDescripAbreviada = MyBase.Columns("DescripAbreviada")
            Me.columnColorFondo = MyBase.Columns("ColorFondo")
            Me.columnColorLetra = MyBase.Columns("ColorLetra")
            Me.columnGrafico = MyBase.Columns("Grafico")
            Me.columnDescripcionIdioma2 = MyBase.Columns("DescripcionIdioma2")
            Me.columnDescripcionIdioma3 = MyBase.Columns("DescripcionIdioma3")
            Me.columnDescripcionIdioma4 = MyBase.Columns("DescripcionIdioma4")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTextoLinea1 = New Global.System.Data.DataColumn("TextoLinea1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoLinea1)
            Me.columnTextoLinea2 = New Global.System.Data.DataColumn("TextoLinea2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoLinea2)
            Me.columnTextoLinea3 = New Global.System.Data.DataColumn("TextoLinea3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoLinea3)
            Me.columnDescripAbreviada = New Global.System.Data.DataColumn("DescripAbreviada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripAbreviada)
            Me.columnColorFondo = New Global.System.Data.DataColumn("ColorFondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorFondo)
            Me.columnColorLetra = New Global.System.Data.DataColumn("ColorLetra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorLetra)
            Me.columnGrafico = New Global.System.Data.DataColumn("Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrafico)
            Me.columnDescripcionIdioma2 = New Global.System.Data.DataColumn("DescripcionIdioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionIdioma2)
            Me.columnDescripcionIdioma3 = New Global.System.Data.DataColumn("DescripcionIdioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionIdioma3)
            Me.columnDescripcionIdioma4 = New Global.System.Data.DataColumn("DescripcionIdioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionIdioma4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewGruposMenuRow() As GruposMenuRow
            Return CType(Me.NewRow,GruposMenuRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GruposMenuRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GruposMenuRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GruposMenuRowChanged(Me, New GruposMenuRowChangeEvent(CType(e.Row,GruposMenuRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GruposMenuRowChanging(Me, New GruposMenuRowChangeEvent(CType(e.Row,GruposMenuRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GruposMenuRowDeleted(Me, New GruposMenuRowChangeEvent(CType(e.Row,GruposMenuRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GruposMenuRowDeleting(Me, New GruposMenuRowChangeEvent(CType(e.Row,GruposMenuRow), e.Action))
        End Sub

        Public Sub RemoveGruposMenuRow(ByVal row As GruposMenuRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class GruposMenuRow
        Inherits Global.System.Data.DataRow

        Private tableGruposMenu As GruposMenuDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGruposMenu = CType(Me.Table,GruposMenuDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.DescripcionColumn) = value
            End Set
        End Property

        Public Property TextoLinea1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.TextoLinea1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextoLinea1' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.TextoLinea1Column) = value
            End Set
        End Property

        Public Property TextoLinea2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.TextoLinea2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextoLinea2' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.TextoLinea2Column) = value
            End Set
        End Property

        Public Property TextoLinea3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.TextoLinea3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextoLinea3' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.TextoLinea3Column) = value
            End Set
        End Property

        Public Property DescripAbreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.DescripAbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripAbreviada' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.DescripAbreviadaColumn) = value
            End Set
        End Property

        Public Property ColorFondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.ColorFondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorFondo' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.ColorFondoColumn) = value
            End Set
        End Property

        Public Property ColorLetra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.ColorLetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorLetra' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.ColorLetraColumn) = value
            End Set
        End Property

        Public Property Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grafico' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.GraficoColumn) = value
            End Set
        End Property

        Public Property DescripcionIdioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.DescripcionIdioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionIdioma2' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.DescripcionIdioma2Column) = value
            End Set
        End Property

        Public Property DescripcionIdioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.DescripcionIdioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionIdioma3' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.DescripcionIdioma3Column) = value
            End Set
        End Property

        Public Property DescripcionIdioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGruposMenu.DescripcionIdioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionIdioma4' in table 'GruposMenu' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGruposMenu.DescripcionIdioma4Column) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableGruposMenu.DescripcionColumn)
        End Function
    End Class

    Public Class GruposMenuRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As GruposMenuRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As GruposMenuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As GruposMenuRow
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
