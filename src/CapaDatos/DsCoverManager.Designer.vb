Option Strict Off
Option Explicit On

' Typed DataSet DsCoverManager: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsCoverManager
    Inherits Global.System.Data.DataSet

    Private tableConfig_CoverManager As Config_CoverManagerDataTable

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
    Public ReadOnly Property Config_CoverManager() As Config_CoverManagerDataTable
        Get
            Return Me.tableConfig_CoverManager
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
        Dim cln As DsCoverManager = CType(MyBase.Clone,DsCoverManager)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_CoverManager = CType(MyBase.Tables("Config_CoverManager"),Config_CoverManagerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_CoverManager) Is Nothing) Then
                Me.tableConfig_CoverManager.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsCoverManager"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCoverManager.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_CoverManager = New Config_CoverManagerDataTable()
        MyBase.Tables.Add(Me.tableConfig_CoverManager)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_CoverManagerRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_CoverManagerRowChangeEvent)

    Partial Public Class Config_CoverManagerDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_CoverManagerRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnRestaurantID As Global.System.Data.DataColumn

        Private columnCodigo_Articulo_Apertura As Global.System.Data.DataColumn

        Private columnCodigo_FP_Cobros As Global.System.Data.DataColumn

        Private columnSalonPorDefecto As Global.System.Data.DataColumn

        Private columnIntentarAsociarAClienteBDP As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_CoverManager"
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

        Public ReadOnly Property RestaurantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRestaurantID
            End Get
        End Property

        Public ReadOnly Property Codigo_Articulo_AperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Articulo_Apertura
            End Get
        End Property

        Public ReadOnly Property Codigo_FP_CobrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_FP_Cobros
            End Get
        End Property

        Public ReadOnly Property SalonPorDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalonPorDefecto
            End Get
        End Property

        Public ReadOnly Property IntentarAsociarAClienteBDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntentarAsociarAClienteBDP
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_CoverManagerRow
            Get
                Return CType(Me.Rows(index),Config_CoverManagerRow)
            End Get
        End Property

        Public Event Config_CoverManagerRowChanging As Config_CoverManagerRowChangeEventHandler

        Public Event Config_CoverManagerRowChanged As Config_CoverManagerRowChangeEventHandler

        Public Event Config_CoverManagerRowDeleting As Config_CoverManagerRowChangeEventHandler

        Public Event Config_CoverManagerRowDeleted As Config_CoverManagerRowChangeEventHandler

        Public Overloads Sub AddConfig_CoverManagerRow(ByVal row As Config_CoverManagerRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_CoverManagerRow(ByVal Codigo As Decimal, ByVal RestaurantID As String, ByVal Codigo_Articulo_Apertura As Decimal, ByVal Codigo_FP_Cobros As Decimal, ByVal SalonPorDefecto As Decimal, ByVal IntentarAsociarAClienteBDP As Boolean) As Config_CoverManagerRow
            Dim rowConfig_CoverManagerRow As Config_CoverManagerRow = CType(Me.NewRow,Config_CoverManagerRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, RestaurantID, Codigo_Articulo_Apertura, Codigo_FP_Cobros, SalonPorDefecto, IntentarAsociarAClienteBDP}
            rowConfig_CoverManagerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_CoverManagerRow)
            Return rowConfig_CoverManagerRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_CoverManagerRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_CoverManagerRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_CoverManagerDataTable = CType(MyBase.Clone,Config_CoverManagerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_CoverManagerDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnRestaurantID = MyBase.Columns("RestaurantID")
            Me.columnCodigo_Articulo_Apertura = MyBase.Columns("Codigo_Articulo_Apertura")
            Me.columnCodigo_FP_Cobros = MyBase.Columns("Codigo_FP_Cobros")
            Me.columnSalonPorDefecto = MyBase.Columns("SalonPorDefecto")
            Me.columnIntentarAsociarAClienteBDP = MyBase.Columns("IntentarAsociarAClienteBDP")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnRestaurantID = New Global.System.Data.DataColumn("RestaurantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRestaurantID)
            Me.columnCodigo_Articulo_Apertura = New Global.System.Data.DataColumn("Codigo_Articulo_Apertura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Articulo_Apertura)
            Me.columnCodigo_FP_Cobros = New Global.System.Data.DataColumn("Codigo_FP_Cobros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_FP_Cobros)
            Me.columnSalonPorDefecto = New Global.System.Data.DataColumn("SalonPorDefecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalonPorDefecto)
            Me.columnIntentarAsociarAClienteBDP = New Global.System.Data.DataColumn("IntentarAsociarAClienteBDP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntentarAsociarAClienteBDP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_CoverManagerRow() As Config_CoverManagerRow
            Return CType(Me.NewRow,Config_CoverManagerRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_CoverManagerRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_CoverManagerRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_CoverManagerRowChanged(Me, New Config_CoverManagerRowChangeEvent(CType(e.Row,Config_CoverManagerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_CoverManagerRowChanging(Me, New Config_CoverManagerRowChangeEvent(CType(e.Row,Config_CoverManagerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_CoverManagerRowDeleted(Me, New Config_CoverManagerRowChangeEvent(CType(e.Row,Config_CoverManagerRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_CoverManagerRowDeleting(Me, New Config_CoverManagerRowChangeEvent(CType(e.Row,Config_CoverManagerRow), e.Action))
        End Sub

        Public Sub RemoveConfig_CoverManagerRow(ByVal row As Config_CoverManagerRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_CoverManagerRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_CoverManager As Config_CoverManagerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_CoverManager = CType(Me.Table,Config_CoverManagerDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CoverManager.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_CoverManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CoverManager.CodigoColumn) = value
            End Set
        End Property

        Public Property RestaurantID() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CoverManager.RestaurantIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RestaurantID' in table 'Config_CoverManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CoverManager.RestaurantIDColumn) = value
            End Set
        End Property

        Public Property Codigo_Articulo_Apertura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CoverManager.Codigo_Articulo_AperturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Articulo_Apertura' in table 'Config_CoverManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CoverManager.Codigo_Articulo_AperturaColumn) = value
            End Set
        End Property

        Public Property Codigo_FP_Cobros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CoverManager.Codigo_FP_CobrosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_FP_Cobros' in table 'Config_CoverManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CoverManager.Codigo_FP_CobrosColumn) = value
            End Set
        End Property

        Public Property SalonPorDefecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CoverManager.SalonPorDefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalonPorDefecto' in table 'Config_CoverManager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CoverManager.SalonPorDefectoColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_CoverManagerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_CoverManagerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_CoverManagerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_CoverManagerRow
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
