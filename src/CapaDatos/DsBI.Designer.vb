Option Strict Off
Option Explicit On

' Typed DataSet DsBI: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsBI
    Inherits Global.System.Data.DataSet

    Private tableRecommendations_Ig As Recommendations_IgDataTable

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
    Public ReadOnly Property Recommendations_Ig() As Recommendations_IgDataTable
        Get
            Return Me.tableRecommendations_Ig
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
        Dim cln As DsBI = CType(MyBase.Clone,DsBI)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRecommendations_Ig = CType(MyBase.Tables("Recommendations_Ig"),Recommendations_IgDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecommendations_Ig) Is Nothing) Then
                Me.tableRecommendations_Ig.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsBI"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsBI.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRecommendations_Ig = New Recommendations_IgDataTable()
        MyBase.Tables.Add(Me.tableRecommendations_Ig)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Recommendations_IgRowChangeEventHandler(ByVal sender As Object, ByVal e As Recommendations_IgRowChangeEvent)

    Partial Public Class Recommendations_IgDataTable
        Inherits Global.System.Data.TypedTableBase(Of Recommendations_IgRow)

        Private columnPLUId As Global.System.Data.DataColumn

        Private columnPLU1 As Global.System.Data.DataColumn

        Private columnPLU2 As Global.System.Data.DataColumn

        Private columnPLU3 As Global.System.Data.DataColumn

        Private columnPLU4 As Global.System.Data.DataColumn

        Private columnPLU5 As Global.System.Data.DataColumn

        Private columnPLU6 As Global.System.Data.DataColumn

        Private columnPLU7 As Global.System.Data.DataColumn

        Private columnPLU8 As Global.System.Data.DataColumn

        Private columnPLU9 As Global.System.Data.DataColumn

        Private columnPLU10 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Recommendations_Ig"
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

        Public ReadOnly Property PLUIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLUId
            End Get
        End Property

        Public ReadOnly Property PLU1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU1
            End Get
        End Property

        Public ReadOnly Property PLU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU2
            End Get
        End Property

        Public ReadOnly Property PLU3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU3
            End Get
        End Property

        Public ReadOnly Property PLU4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU4
            End Get
        End Property

        Public ReadOnly Property PLU5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU5
            End Get
        End Property

        Public ReadOnly Property PLU6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU6
            End Get
        End Property

        Public ReadOnly Property PLU7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU7
            End Get
        End Property

        Public ReadOnly Property PLU8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU8
            End Get
        End Property

        Public ReadOnly Property PLU9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU9
            End Get
        End Property

        Public ReadOnly Property PLU10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU10
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Recommendations_IgRow
            Get
                Return CType(Me.Rows(index),Recommendations_IgRow)
            End Get
        End Property

        Public Event Recommendations_IgRowChanging As Recommendations_IgRowChangeEventHandler

        Public Event Recommendations_IgRowChanged As Recommendations_IgRowChangeEventHandler

        Public Event Recommendations_IgRowDeleting As Recommendations_IgRowChangeEventHandler

        Public Event Recommendations_IgRowDeleted As Recommendations_IgRowChangeEventHandler

        Public Overloads Sub AddRecommendations_IgRow(ByVal row As Recommendations_IgRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRecommendations_IgRow(ByVal PLUId As Decimal, ByVal PLU1 As Decimal, ByVal PLU2 As Decimal, ByVal PLU3 As Decimal, ByVal PLU4 As Decimal, ByVal PLU5 As Decimal, ByVal PLU6 As Decimal, ByVal PLU7 As Decimal, ByVal PLU8 As Decimal, ByVal PLU9 As Decimal, ByVal PLU10 As Decimal) As Recommendations_IgRow
            Dim rowRecommendations_IgRow As Recommendations_IgRow = CType(Me.NewRow,Recommendations_IgRow)
            Dim columnValuesArray() As Object = New Object() {PLUId, PLU1, PLU2, PLU3, PLU4, PLU5, PLU6, PLU7, PLU8, PLU9, PLU10}
            rowRecommendations_IgRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRecommendations_IgRow)
            Return rowRecommendations_IgRow
        End Function

        Public Function FindByPLUId(ByVal PLUId As Decimal) As Recommendations_IgRow
            Return CType(Me.Rows.Find(New Object() {PLUId}),Recommendations_IgRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Recommendations_IgDataTable = CType(MyBase.Clone,Recommendations_IgDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Recommendations_IgDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLUId = MyBase.Columns("PLUId")
            Me.columnPLU1 = MyBase.Columns("PLU1")
            Me.columnPLU2 = MyBase.Columns("PLU2")
            Me.columnPLU3 = MyBase.Columns("PLU3")
            Me.columnPLU4 = MyBase.Columns("PLU4")
            Me.columnPLU5 = MyBase.Columns("PLU5")
            Me.columnPLU6 = MyBase.Columns("PLU6")
            Me.columnPLU7 = MyBase.Columns("PLU7")
            Me.columnPLU8 = MyBase.Columns("PLU8")
            Me.columnPLU9 = MyBase.Columns("PLU9")
            Me.columnPLU10 = MyBase.Columns("PLU10")
        End Sub

        Private Sub InitClass()
            Me.columnPLUId = New Global.System.Data.DataColumn("PLUId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLUId)
            Me.columnPLU1 = New Global.System.Data.DataColumn("PLU1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU1)
            Me.columnPLU2 = New Global.System.Data.DataColumn("PLU2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU2)
            Me.columnPLU3 = New Global.System.Data.DataColumn("PLU3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU3)
            Me.columnPLU4 = New Global.System.Data.DataColumn("PLU4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU4)
            Me.columnPLU5 = New Global.System.Data.DataColumn("PLU5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU5)
            Me.columnPLU6 = New Global.System.Data.DataColumn("PLU6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU6)
            Me.columnPLU7 = New Global.System.Data.DataColumn("PLU7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU7)
            Me.columnPLU8 = New Global.System.Data.DataColumn("PLU8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU8)
            Me.columnPLU9 = New Global.System.Data.DataColumn("PLU9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU9)
            Me.columnPLU10 = New Global.System.Data.DataColumn("PLU10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPLUId}, true))
            Me.columnPLUId.AllowDBNull = false
        End Sub

        Public Function NewRecommendations_IgRow() As Recommendations_IgRow
            Return CType(Me.NewRow,Recommendations_IgRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Recommendations_IgRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Recommendations_IgRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Recommendations_IgRowChanged(Me, New Recommendations_IgRowChangeEvent(CType(e.Row,Recommendations_IgRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Recommendations_IgRowChanging(Me, New Recommendations_IgRowChangeEvent(CType(e.Row,Recommendations_IgRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Recommendations_IgRowDeleted(Me, New Recommendations_IgRowChangeEvent(CType(e.Row,Recommendations_IgRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Recommendations_IgRowDeleting(Me, New Recommendations_IgRowChangeEvent(CType(e.Row,Recommendations_IgRow), e.Action))
        End Sub

        Public Sub RemoveRecommendations_IgRow(ByVal row As Recommendations_IgRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Recommendations_IgRow
        Inherits Global.System.Data.DataRow

        Private tableRecommendations_Ig As Recommendations_IgDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecommendations_Ig = CType(Me.Table,Recommendations_IgDataTable)
        End Sub
    End Class

    Public Class Recommendations_IgRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Recommendations_IgRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Recommendations_IgRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Recommendations_IgRow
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
