Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_PuestaACeroDis: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig_PuestaACeroDis
    Inherits Global.System.Data.DataSet

    Private tableConfig_PuestaAceroDis As Config_PuestaAceroDisDataTable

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
    Public ReadOnly Property Config_PuestaAceroDis() As Config_PuestaAceroDisDataTable
        Get
            Return Me.tableConfig_PuestaAceroDis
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
        Dim cln As DsConfig_PuestaACeroDis = CType(MyBase.Clone,DsConfig_PuestaACeroDis)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_PuestaAceroDis = CType(MyBase.Tables("Config_PuestaAceroDis"),Config_PuestaAceroDisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PuestaAceroDis) Is Nothing) Then
                Me.tableConfig_PuestaAceroDis.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_PuestaACeroDis"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_PuestaACeroDis.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_PuestaAceroDis = New Config_PuestaAceroDisDataTable()
        MyBase.Tables.Add(Me.tableConfig_PuestaAceroDis)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_PuestaAceroDisRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PuestaAceroDisRowChangeEvent)

    Partial Public Class Config_PuestaAceroDisDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PuestaAceroDisRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnOpcion_Puesta_A_Cero_Perchas As Global.System.Data.DataColumn

        Private columnDias_Antes_Perchas As Global.System.Data.DataColumn

        Private columnPassWord_Perchas As Global.System.Data.DataColumn

        Private columnOpcion_Puesta_A_Cero_Consumiciones As Global.System.Data.DataColumn

        Private columnDias_Antes_Consumiciones As Global.System.Data.DataColumn

        Private columnPassWord_Consumiciones As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PuestaAceroDis"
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

        Public ReadOnly Property Opcion_Puesta_A_Cero_PerchasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Puesta_A_Cero_Perchas
            End Get
        End Property

        Public ReadOnly Property Dias_Antes_PerchasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Antes_Perchas
            End Get
        End Property

        Public ReadOnly Property PassWord_PerchasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord_Perchas
            End Get
        End Property

        Public ReadOnly Property Opcion_Puesta_A_Cero_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Puesta_A_Cero_Consumiciones
            End Get
        End Property

        Public ReadOnly Property Dias_Antes_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Antes_Consumiciones
            End Get
        End Property

        Public ReadOnly Property PassWord_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord_Consumiciones
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PuestaAceroDisRow
            Get
                Return CType(Me.Rows(index),Config_PuestaAceroDisRow)
            End Get
        End Property

        Public Event Config_PuestaAceroDisRowChanging As Config_PuestaAceroDisRowChangeEventHandler

        Public Event Config_PuestaAceroDisRowChanged As Config_PuestaAceroDisRowChangeEventHandler

        Public Event Config_PuestaAceroDisRowDeleting As Config_PuestaAceroDisRowChangeEventHandler

        Public Event Config_PuestaAceroDisRowDeleted As Config_PuestaAceroDisRowChangeEventHandler

        Public Overloads Sub AddConfig_PuestaAceroDisRow(ByVal row As Config_PuestaAceroDisRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PuestaAceroDisRow(ByVal Codigo As Decimal, ByVal Opcion_Puesta_A_Cero_Perchas As Decimal, ByVal Dias_Antes_Perchas As Decimal, ByVal PassWord_Perchas As String, ByVal Opcion_Puesta_A_Cero_Consumiciones As Decimal, ByVal Dias_Antes_Consumiciones As Decimal, ByVal PassWord_Consumiciones As String) As Config_PuestaAceroDisRow
            Dim rowConfig_PuestaAceroDisRow As Config_PuestaAceroDisRow = CType(Me.NewRow,Config_PuestaAceroDisRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Opcion_Puesta_A_Cero_Perchas, Dias_Antes_Perchas, PassWord_Perchas, Opcion_Puesta_A_Cero_Consumiciones, Dias_Antes_Consumiciones, PassWord_Consumiciones}
            rowConfig_PuestaAceroDisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PuestaAceroDisRow)
            Return rowConfig_PuestaAceroDisRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_PuestaAceroDisRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_PuestaAceroDisRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PuestaAceroDisDataTable = CType(MyBase.Clone,Config_PuestaAceroDisDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PuestaAceroDisDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnOpcion_Puesta_A_Cero_Perchas = MyBase.Columns("Opcion_Puesta_A_Cero_Perchas")
            Me.columnDias_Antes_Perchas = MyBase.Columns("Dias_Antes_Perchas")
            Me.columnPassWord_Perchas = MyBase.Columns("PassWord_Perchas")
            Me.columnOpcion_Puesta_A_Cero_Consumiciones = MyBase.Columns("Opcion_Puesta_A_Cero_Consumiciones")
            Me.columnDias_Antes_Consumiciones = MyBase.Columns("Dias_Antes_Consumiciones")
            Me.columnPassWord_Consumiciones = MyBase.Columns("PassWord_Consumiciones")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnOpcion_Puesta_A_Cero_Perchas = New Global.System.Data.DataColumn("Opcion_Puesta_A_Cero_Perchas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Puesta_A_Cero_Perchas)
            Me.columnDias_Antes_Perchas = New Global.System.Data.DataColumn("Dias_Antes_Perchas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Antes_Perchas)
            Me.columnPassWord_Perchas = New Global.System.Data.DataColumn("PassWord_Perchas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord_Perchas)
            Me.columnOpcion_Puesta_A_Cero_Consumiciones = New Global.System.Data.DataColumn("Opcion_Puesta_A_Cero_Consumiciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Puesta_A_Cero_Consumiciones)
            Me.columnDias_Antes_Consumiciones = New Global.System.Data.DataColumn("Dias_Antes_Consumiciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Antes_Consumiciones)
            Me.columnPassWord_Consumiciones = New Global.System.Data.DataColumn("PassWord_Consumiciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord_Consumiciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_PuestaAceroDisRow() As Config_PuestaAceroDisRow
            Return CType(Me.NewRow,Config_PuestaAceroDisRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PuestaAceroDisRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PuestaAceroDisRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PuestaAceroDisRowChanged(Me, New Config_PuestaAceroDisRowChangeEvent(CType(e.Row,Config_PuestaAceroDisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PuestaAceroDisRowChanging(Me, New Config_PuestaAceroDisRowChangeEvent(CType(e.Row,Config_PuestaAceroDisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PuestaAceroDisRowDeleted(Me, New Config_PuestaAceroDisRowChangeEvent(CType(e.Row,Config_PuestaAceroDisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PuestaAceroDisRowDeleting(Me, New Config_PuestaAceroDisRowChangeEvent(CType(e.Row,Config_PuestaAceroDisRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PuestaAceroDisRow(ByVal row As Config_PuestaAceroDisRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PuestaAceroDisRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PuestaAceroDis As Config_PuestaAceroDisDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PuestaAceroDis = CType(Me.Table,Config_PuestaAceroDisDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PuestaAceroDis.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_PuestaAceroDis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PuestaAceroDis.CodigoColumn) = value
            End Set
        End Property

        Public Property Opcion_Puesta_A_Cero_Perchas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PuestaAceroDis.Opcion_Puesta_A_Cero_PerchasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Puesta_A_Cero_Perchas' in table 'Config_PuestaAceroDis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PuestaAceroDis.Opcion_Puesta_A_Cero_PerchasColumn) = value
            End Set
        End Property

        Public Property Dias_Antes_Perchas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PuestaAceroDis.Dias_Antes_PerchasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Antes_Perchas' in table 'Config_PuestaAceroDis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PuestaAceroDis.Dias_Antes_PerchasColumn) = value
            End Set
        End Property

        Public Property PassWord_Perchas() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PuestaAceroDis.PassWord_PerchasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord_Perchas' in table 'Config_PuestaAceroDis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PuestaAceroDis.PassWord_PerchasColumn) = value
            End Set
        End Property

        Public Property Opcion_Puesta_A_Cero_Consumiciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PuestaAceroDis.Opcion_Puesta_A_Cero_ConsumicionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Puesta_A_Cero_Consumiciones' in table 'Config_PuestaAceroDis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PuestaAceroDis.Opcion_Puesta_A_Cero_ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Dias_Antes_Consumiciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PuestaAceroDis.Dias_Antes_ConsumicionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Antes_Consumiciones' in table 'Config_PuestaAceroDis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PuestaAceroDis.Dias_Antes_ConsumicionesColumn) = value
            End Set
        End Property

        Public Property PassWord_Consumiciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PuestaAceroDis.PassWord_ConsumicionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord_Consumiciones' in table 'Config_PuestaAceroDis' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PuestaAceroDis.PassWord_ConsumicionesColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_PuestaAceroDisRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PuestaAceroDisRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PuestaAceroDisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PuestaAceroDisRow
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
