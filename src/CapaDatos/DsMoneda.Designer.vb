Option Strict Off
Option Explicit On

' Typed DataSet DsMoneda: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsMoneda
    Inherits Global.System.Data.DataSet

    Private tableMonedas As MonedasDataTable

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
    Public ReadOnly Property Monedas() As MonedasDataTable
        Get
            Return Me.tableMonedas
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
        Dim cln As DsMoneda = CType(MyBase.Clone,DsMoneda)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMonedas = CType(MyBase.Tables("Monedas"),MonedasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonedas) Is Nothing) Then
                Me.tableMonedas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsMoneda"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsMoneda.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMonedas = New MonedasDataTable()
        MyBase.Tables.Add(Me.tableMonedas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub MonedasRowChangeEventHandler(ByVal sender As Object, ByVal e As MonedasRowChangeEvent)

    Partial Public Class MonedasDataTable
        Inherits Global.System.Data.TypedTableBase(Of MonedasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnMoneda1 As Global.System.Data.DataColumn

        Private columnMoneda2 As Global.System.Data.DataColumn

        Private columnMoneda3 As Global.System.Data.DataColumn

        Private columnMoneda4 As Global.System.Data.DataColumn

        Private columnMoneda5 As Global.System.Data.DataColumn

        Private columnMoneda6 As Global.System.Data.DataColumn

        Private columnMoneda7 As Global.System.Data.DataColumn

        Private columnMoneda8 As Global.System.Data.DataColumn

        Private columnMoneda9 As Global.System.Data.DataColumn

        Private columnMoneda10 As Global.System.Data.DataColumn

        Private columnMoneda11 As Global.System.Data.DataColumn

        Private columnMoneda12 As Global.System.Data.DataColumn

        Private columnMoneda13 As Global.System.Data.DataColumn

        Private columnMoneda14 As Global.System.Data.DataColumn

        Private columnMoneda15 As Global.System.Data.DataColumn

        Private columnMoneda16 As Global.System.Data.DataColumn

        Private columnMoneda17 As Global.System.Data.DataColumn

        Private columnMoneda18 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar1 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar2 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar3 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar4 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar5 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar6 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar7 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar8 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar9 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar10 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar11 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar12 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar13 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar14 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar15 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar16 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar17 As Global.System.Data.DataColumn

        Private columnUnidad_Multiplicar18 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Monedas"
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

        Public ReadOnly Property Moneda1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda1
            End Get
        End Property

        Public ReadOnly Property Moneda2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda2
            End Get
        End Property

        Public ReadOnly Property Moneda3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda3
            End Get
        End Property

        Public ReadOnly Property Moneda4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda4
            End Get
        End Property

        Public ReadOnly Property Moneda5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda5
            End Get
        End Property

        Public ReadOnly Property Moneda6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda6
            End Get
        End Property

        Public ReadOnly Property Moneda7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda7
            End Get
        End Property

        Public ReadOnly Property Moneda8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda8
            End Get
        End Property

        Public ReadOnly Property Moneda9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda9
            End Get
        End Property

        Public ReadOnly Property Moneda10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda10
            End Get
        End Property

        Public ReadOnly Property Moneda11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda11
            End Get
        End Property

        Public ReadOnly Property Moneda12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda12
            End Get
        End Property

        Public ReadOnly Property Moneda13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda13
            End Get
        End Property

        Public ReadOnly Property Moneda14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda14
            End Get
        End Property

        Public ReadOnly Property Moneda15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda15
            End Get
        End Property

        Public ReadOnly Property Moneda16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda16
            End Get
        End Property

        Public ReadOnly Property Moneda17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda17
            End Get
        End Property

        Public ReadOnly Property Moneda18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda18
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar1
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar2
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar3
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar4
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar5
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar6
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar7
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar8
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar9
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar10
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar11
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar12
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar13
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar14
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar15
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar16
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar17
            End Get
        End Property

        Public ReadOnly Property Unidad_Multiplicar18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidad_Multiplicar18
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MonedasRow
            Get
                Return CType(Me.Rows(index),MonedasRow)
            End Get
        End Property

        Public Event MonedasRowChanging As MonedasRowChangeEventHandler

        Public Event MonedasRowChanged As MonedasRowChangeEventHandler

        Public Event MonedasRowDeleting As MonedasRowChangeEventHandler

        Public Event MonedasRowDeleted As MonedasRowChangeEventHandler

        Public Overloads Sub AddMonedasRow(ByVal row As MonedasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddMonedasRow(ByVal Codigo As Decimal, ByVal Moneda1 As String, ByVal Moneda2 As String, ByVal Moneda3 As String, ByVal Moneda4 As String, ByVal Moneda5 As String, ByVal Moneda6 As String, ByVal Moneda7 As String, ByVal Moneda8 As String, ByVal Moneda9 As String, ByVal Moneda10 As String, ByVal Moneda11 As String, ByVal Moneda12 As String, ByVal Moneda13 As String, ByVal Moneda14 As String, ByVal Moneda15 As String, ByVal Moneda16 As String, ByVal Moneda17 As String, ByVal Moneda18 As String, ByVal Unidad_Multiplicar1 As Decimal, ByVal Unidad_Multiplicar2 As Decimal, ByVal Unidad_Multiplicar3 As Decimal, ByVal Unidad_Multiplicar4 As Decimal, ByVal Unidad_Multiplicar5 As Decimal, ByVal Unidad_Multiplicar6 As Decimal, ByVal Unidad_Multiplicar7 As Decimal, ByVal Unidad_Multiplicar8 As Decimal, ByVal Unidad_Multiplicar9 As Decimal, ByVal Unidad_Multiplicar10 As Decimal, ByVal Unidad_Multiplicar11 As Decimal, ByVal Unidad_Multiplicar12 As Decimal, ByVal Unidad_Multiplicar13 As Decimal, ByVal Unidad_Multiplicar14 As Decimal, ByVal Unidad_Multiplicar15 As Decimal, ByVal Unidad_Multiplicar16 As Decimal, ByVal Unidad_Multiplicar17 As Decimal, ByVal Unidad_Multiplicar18 As Decimal) As MonedasRow
            Dim rowMonedasRow As MonedasRow = CType(Me.NewRow,MonedasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Moneda1, Moneda2, Moneda3, Moneda4, Moneda5, Moneda6, Moneda7, Moneda8, Moneda9, Moneda10, Moneda11, Moneda12, Moneda13, Moneda14, Moneda15, Moneda16, Moneda17, Moneda18, Unidad_Multiplicar1, Unidad_Multiplicar2, Unidad_Multiplicar3, Unidad_Multiplicar4, Unidad_Multiplicar5, Unidad_Multiplicar6, Unidad_Multiplicar7, Unidad_Multiplicar8, Unidad_Multiplicar9, Unidad_Multiplicar10, Unidad_Multiplicar11, Unidad_Multiplicar12, Unidad_Multiplicar13, Unidad_Multiplicar14, Unidad_Multiplicar15, Unidad_Multiplicar16, Unidad_Multiplicar17, Unidad_Multiplicar18}
            rowMonedasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMonedasRow)
            Return rowMonedasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As MonedasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),MonedasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MonedasDataTable = CType(MyBase.Clone,MonedasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MonedasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnMoneda1 = MyBase.Columns("Moneda1")
            Me.columnMoneda2 = MyBase.Columns("Moneda2")
            Me.columnMoneda3 = MyBase.Columns("Moneda3")
            Me.columnMoneda4 = MyBase.Columns("Moneda4")
            Me.columnMoneda5 = MyBase.Columns("Moneda5")
            Me.columnMoneda6 = MyBase.Columns("Moneda6")
            Me.columnMoneda7 = MyBase.Columns("Moneda7")
            Me.columnMoneda8 = MyBase.Columns("Moneda8")
            Me.columnMoneda9 = MyBase.Columns("Moneda9")
            Me.columnMoneda10 = MyBase.Columns("Moneda10")
            Me.columnMoneda11 = MyBase.Columns("Moneda11")
            Me.columnMoneda12 = MyBase.Columns("Moneda12")
            Me.columnMoneda13 = MyBase.Columns("Moneda13")
            Me.columnMoneda14 = MyBase.Columns("Moneda14")
            Me.columnMoneda15 = MyBase.Columns("Moneda15")
            Me.columnMoneda16 = MyBase.Columns("Moneda16")
            Me.columnMoneda17 = MyBase.Columns("Moneda17")
            Me.columnMoneda18 = MyBase.Columns("Moneda18")
            Me.columnUnidad_Multiplicar1 = MyBase.Columns("Unidad_Multiplicar1")
            Me.columnUnidad_Multiplicar2 = MyBase.Columns("Unidad_Multiplicar2")
            Me.columnUnidad_Multiplicar3 = MyBase.Columns("Unidad_Multiplicar3")
            Me.columnUnidad_Multiplicar4 = MyBase.Columns("Unidad_Multiplicar4")
            Me.columnUnidad_Multiplicar5 = MyBase.Columns("Unidad_Multiplicar5")
            Me.columnUnidad_Multiplicar6 = MyBase.Columns("Unidad_Multiplicar6")
            Me.columnUnidad_Multiplicar7 = MyBase.Columns("Unidad_Multiplicar7")
            Me.columnUnidad_Multiplicar8 = MyBase.Columns("Unidad_Multiplicar8")
            Me.columnUnidad_Multiplicar9 = MyBase.Columns("Unidad_Multiplicar9")
            Me.columnUnidad_Multiplicar10 = MyBase.Columns("Unidad_Multiplicar10")
            Me.columnUnidad_Multiplicar11 = MyBase.Columns("Unidad_Multiplicar11")
            Me.columnUnidad_Multiplicar12 = MyBase.Columns("Unidad_Multiplicar12")
            Me.columnUnidad_Multiplicar13 = MyBase.Columns("Unidad_Multiplicar13")
            Me.columnUnidad_Multiplicar14 = MyBase.Columns("Unidad_Multiplicar14")
            Me.columnUnidad_Multiplicar15 = MyBase.Columns("Unidad_Multiplicar15")
            Me.columnUnidad_Multiplicar16 = MyBase.Columns("Unidad_Multiplicar16")
            Me.columnUnidad_Multiplicar17 = MyBase.Columns("Unidad_Multiplicar17")
            Me.columnUnidad_Multiplicar18 = MyBase.Columns("Unidad_Multiplicar18")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnMoneda1 = New Global.System.Data.DataColumn("Moneda1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda1)
            Me.columnMoneda2 = New Global.System.Data.DataColumn("Moneda2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda2)
            Me.columnMoneda3 = New Global.System.Data.DataColumn("Moneda3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda3)
            Me.columnMoneda4 = New Global.System.Data.DataColumn("Moneda4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda4)
            Me.columnMoneda5 = New Global.System.Data.DataColumn("Moneda5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda5)
            Me.columnMoneda6 = New Global.System.Data.DataColumn("Moneda6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda6)
            Me.columnMoneda7 = New Global.System.Data.DataColumn("Moneda7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda7)
            Me.columnMoneda8 = New Global.System.Data.DataColumn("Moneda8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda8)
            Me.columnMoneda9 = New Global.System.Data.DataColumn("Moneda9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda9)
            Me.columnMoneda10 = New Global.System.Data.DataColumn("Moneda10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda10)
            Me.columnMoneda11 = New Global.System.Data.DataColumn("Moneda11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda11)
            Me.columnMoneda12 = New Global.System.Data.DataColumn("Moneda12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda12)
            Me.columnMoneda13 = New Global.System.Data.DataColumn("Moneda13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda13)
            Me.columnMoneda14 = New Global.System.Data.DataColumn("Moneda14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda14)
            Me.columnMoneda15 = New Global.System.Data.DataColumn("Moneda15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda15)
            Me.columnMoneda16 = New Global.System.Data.DataColumn("Moneda16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda16)
            Me.columnMoneda17 = New Global.System.Data.DataColumn("Moneda17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda17)
            Me.columnMoneda18 = New Global.System.Data.DataColumn("Moneda18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda18)
            Me.columnUnidad_Multiplicar1 = New Global.System.Data.DataColumn("Unidad_Multiplicar1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar1)
            Me.columnUnidad_Multiplicar2 = New Global.System.Data.DataColumn("Unidad_Multiplicar2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar2)
            Me.columnUnidad_Multiplicar3 = New Global.System.Data.DataColumn("Unidad_Multiplicar3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar3)
            Me.columnUnidad_Multiplicar4 = New Global.System.Data.DataColumn("Unidad_Multiplicar4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar4)
            Me.columnUnidad_Multiplicar5 = New Global.System.Data.DataColumn("Unidad_Multiplicar5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar5)
            Me.columnUnidad_Multiplicar6 = New Global.System.Data.DataColumn("Unidad_Multiplicar6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar6)
            Me.columnUnidad_Multiplicar7 = New Global.System.Data.DataColumn("Unidad_Multiplicar7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar7)
            Me.columnUnidad_Multiplicar8 = New Global.System.Data.DataColumn("Unidad_Multiplicar8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar8)
            Me.columnUnidad_Multiplicar9 = New Global.System.Data.DataColumn("Unidad_Multiplicar9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar9)
            Me.columnUnidad_Multiplicar10 = New Global.System.Data.DataColumn("Unidad_Multiplicar10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar10)
            Me.columnUnidad_Multiplicar11 = New Global.System.Data.DataColumn("Unidad_Multiplicar11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar11)
            Me.columnUnidad_Multiplicar12 = New Global.System.Data.DataColumn("Unidad_Multiplicar12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar12)
            Me.columnUnidad_Multiplicar13 = New Global.System.Data.DataColumn("Unidad_Multiplicar13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar13)
            Me.columnUnidad_Multiplicar14 = New Global.System.Data.DataColumn("Unidad_Multiplicar14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar14)
            Me.columnUnidad_Multiplicar15 = New Global.System.Data.DataColumn("Unidad_Multiplicar15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar15)
            Me.columnUnidad_Multiplicar16 = New Global.System.Data.DataColumn("Unidad_Multiplicar16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar16)
            Me.columnUnidad_Multiplicar17 = New Global.System.Data.DataColumn("Unidad_Multiplicar17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar17)
            Me.columnUnidad_Multiplicar18 = New Global.System.Data.DataColumn("Unidad_Multiplicar18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidad_Multiplicar18)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewMonedasRow() As MonedasRow
            Return CType(Me.NewRow,MonedasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MonedasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MonedasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MonedasRowChanged(Me, New MonedasRowChangeEvent(CType(e.Row,MonedasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MonedasRowChanging(Me, New MonedasRowChangeEvent(CType(e.Row,MonedasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MonedasRowDeleted(Me, New MonedasRowChangeEvent(CType(e.Row,MonedasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MonedasRowDeleting(Me, New MonedasRowChangeEvent(CType(e.Row,MonedasRow), e.Action))
        End Sub

        Public Sub RemoveMonedasRow(ByVal row As MonedasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MonedasRow
        Inherits Global.System.Data.DataRow

        Private tableMonedas As MonedasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMonedas = CType(Me.Table,MonedasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.CodigoColumn) = value
            End Set
        End Property

        Public Property Moneda1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda1' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda1Column) = value
            End Set
        End Property

        Public Property Moneda2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda2' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda2Column) = value
            End Set
        End Property

        Public Property Moneda3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda3' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda3Column) = value
            End Set
        End Property

        Public Property Moneda4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda4' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda4Column) = value
            End Set
        End Property

        Public Property Moneda5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda5' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda5Column) = value
            End Set
        End Property

        Public Property Moneda6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda6' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda6Column) = value
            End Set
        End Property

        Public Property Moneda7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda7' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda7Column) = value
            End Set
        End Property

        Public Property Moneda8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda8' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda8Column) = value
            End Set
        End Property

        Public Property Moneda9() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda9' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda9Column) = value
            End Set
        End Property

        Public Property Moneda10() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda10' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda10Column) = value
            End Set
        End Property

        Public Property Moneda11() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda11' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda11Column) = value
            End Set
        End Property

        Public Property Moneda12() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda12' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda12Column) = value
            End Set
        End Property

        Public Property Moneda13() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda13' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda13Column) = value
            End Set
        End Property

        Public Property Moneda14() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda14' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda14Column) = value
            End Set
        End Property

        Public Property Moneda15() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda15' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda15Column) = value
            End Set
        End Property

        Public Property Moneda16() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda16' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda16Column) = value
            End Set
        End Property

        Public Property Moneda17() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda17' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda17Column) = value
            End Set
        End Property

        Public Property Moneda18() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Moneda18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda18' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Moneda18Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar1' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar1Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar2' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar2Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar3' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar3Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar4' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar4Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar5' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar5Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar6' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar6Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar7' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar7Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar8' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar8Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar9' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar9Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar10' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar10Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar11' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar11Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar12' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar12Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar13' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar13Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar14' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar14Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar15' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar15Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar16' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar16Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar17' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar17Column) = value
            End Set
        End Property

        Public Property Unidad_Multiplicar18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonedas.Unidad_Multiplicar18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidad_Multiplicar18' in table 'Monedas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonedas.Unidad_Multiplicar18Column) = value
            End Set
        End Property
    End Class

    Public Class MonedasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MonedasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MonedasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MonedasRow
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
