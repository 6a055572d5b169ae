Option Strict Off
Option Explicit On

' Typed DataSet DsIva (tax rates, table Iva), which FormsBasicos's IvaForm binds and no file holds, written in
' the designer's shape from the columns the form and the callers use.

Partial Public Class DsIva
    Inherits Global.System.Data.DataSet

    Private tableIva As IvaDataTable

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
    Public ReadOnly Property Iva() As IvaDataTable
        Get
            Return Me.tableIva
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
        Dim cln As DsIva = CType(MyBase.Clone,DsIva)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableIva = CType(MyBase.Tables("Iva"),IvaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIva) Is Nothing) Then
                Me.tableIva.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsIva"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsIva.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableIva = New IvaDataTable()
        MyBase.Tables.Add(Me.tableIva)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub IvaRowChangeEventHandler(ByVal sender As Object, ByVal e As IvaRowChangeEvent)

    Partial Public Class IvaDataTable
        Inherits Global.System.Data.TypedTableBase(Of IvaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnIva As Global.System.Data.DataColumn

        Private columnRecargo As Global.System.Data.DataColumn

        Private columnExternalId As Global.System.Data.DataColumn

        Private columnExencionIVA As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Iva"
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

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        Public ReadOnly Property RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo
            End Get
        End Property

        Public ReadOnly Property ExternalIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalId
            End Get
        End Property

        Public ReadOnly Property ExencionIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExencionIVA
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As IvaRow
            Get
                Return CType(Me.Rows(index),IvaRow)
            End Get
        End Property

        Public Event IvaRowChanging As IvaRowChangeEventHandler

        Public Event IvaRowChanged As IvaRowChangeEventHandler

        Public Event IvaRowDeleting As IvaRowChangeEventHandler

        Public Event IvaRowDeleted As IvaRowChangeEventHandler

        Public Overloads Sub AddIvaRow(ByVal row As IvaRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByCodigo(ByVal Codigo As Decimal) As IvaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),IvaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IvaDataTable = CType(MyBase.Clone,IvaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IvaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnRecargo = MyBase.Columns("Recargo")
            Me.columnExternalId = MyBase.Columns("ExternalId")
            Me.columnExencionIVA = MyBase.Columns("ExencionIVA")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnRecargo = New Global.System.Data.DataColumn("Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo)
            Me.columnExternalId = New Global.System.Data.DataColumn("ExternalId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalId)
            Me.columnExencionIVA = New Global.System.Data.DataColumn("ExencionIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExencionIVA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewIvaRow() As IvaRow
            Return CType(Me.NewRow,IvaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IvaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IvaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IvaRowChanged(Me, New IvaRowChangeEvent(CType(e.Row,IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IvaRowChanging(Me, New IvaRowChangeEvent(CType(e.Row,IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IvaRowDeleted(Me, New IvaRowChangeEvent(CType(e.Row,IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IvaRowDeleting(Me, New IvaRowChangeEvent(CType(e.Row,IvaRow), e.Action))
        End Sub

        Public Sub RemoveIvaRow(ByVal row As IvaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class IvaRow
        Inherits Global.System.Data.DataRow

        Private tableIva As IvaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIva = CType(Me.Table,IvaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.CodigoColumn) = value
            End Set
        End Property

        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.IvaColumn) = value
            End Set
        End Property

        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.RecargoColumn) = value
            End Set
        End Property

        Public Property ExternalId() As String
            Get
                Try 
                    Return CType(Me(Me.tableIva.ExternalIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExternalId' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.ExternalIdColumn) = value
            End Set
        End Property

        Public Property ExencionIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.ExencionIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExencionIVA' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.ExencionIVAColumn) = value
            End Set
        End Property

        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableIva.IvaColumn)
        End Function

        Public Sub SetIvaNull()
            Me(Me.tableIva.IvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecargoNull() As Boolean
            Return Me.IsNull(Me.tableIva.RecargoColumn)
        End Function

        Public Sub SetRecargoNull()
            Me(Me.tableIva.RecargoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExternalIdNull() As Boolean
            Return Me.IsNull(Me.tableIva.ExternalIdColumn)
        End Function

        Public Sub SetExternalIdNull()
            Me(Me.tableIva.ExternalIdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExencionIVANull() As Boolean
            Return Me.IsNull(Me.tableIva.ExencionIVAColumn)
        End Function

        Public Sub SetExencionIVANull()
            Me(Me.tableIva.ExencionIVAColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class IvaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As IvaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As IvaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As IvaRow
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
