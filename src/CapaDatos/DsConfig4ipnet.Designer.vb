Option Strict Off
Option Explicit On

' Typed DataSet DsConfig4ipnet: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig4ipnet
    Inherits Global.System.Data.DataSet

    Private tableConfig_Wifisafe As Config_WifisafeDataTable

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
    Public ReadOnly Property Config_Wifisafe() As Config_WifisafeDataTable
        Get
            Return Me.tableConfig_Wifisafe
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
        Dim cln As DsConfig4ipnet = CType(MyBase.Clone,DsConfig4ipnet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Wifisafe = CType(MyBase.Tables("Config_Wifisafe"),Config_WifisafeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Wifisafe) Is Nothing) Then
                Me.tableConfig_Wifisafe.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig4ipnet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig4ipnet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Wifisafe = New Config_WifisafeDataTable()
        MyBase.Tables.Add(Me.tableConfig_Wifisafe)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_WifisafeRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_WifisafeRowChangeEvent)

    Partial Public Class Config_WifisafeDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_WifisafeRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivarWifisafe As Global.System.Data.DataColumn

        Private columnAdm As Global.System.Data.DataColumn

        Private columnPwd As Global.System.Data.DataColumn

        Private columnPor_Cada_x_Euros As Global.System.Data.DataColumn

        Private columnDar_x_Unidades As Global.System.Data.DataColumn

        Private columnDel_Plan_x As Global.System.Data.DataColumn

        Private columnConsumoMinimo As Global.System.Data.DataColumn

        Private columnGateway As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Wifisafe"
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

        Public ReadOnly Property ActivarWifisafeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarWifisafe
            End Get
        End Property

        Public ReadOnly Property AdmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdm
            End Get
        End Property

        Public ReadOnly Property PwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwd
            End Get
        End Property

        Public ReadOnly Property Por_Cada_x_EurosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_Cada_x_Euros
            End Get
        End Property

        Public ReadOnly Property Dar_x_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDar_x_Unidades
            End Get
        End Property

        Public ReadOnly Property Del_Plan_xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDel_Plan_x
            End Get
        End Property

        Public ReadOnly Property ConsumoMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumoMinimo
            End Get
        End Property

        Public ReadOnly Property GatewayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGateway
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_WifisafeRow
            Get
                Return CType(Me.Rows(index),Config_WifisafeRow)
            End Get
        End Property

        Public Event Config_WifisafeRowChanging As Config_WifisafeRowChangeEventHandler

        Public Event Config_WifisafeRowChanged As Config_WifisafeRowChangeEventHandler

        Public Event Config_WifisafeRowDeleting As Config_WifisafeRowChangeEventHandler

        Public Event Config_WifisafeRowDeleted As Config_WifisafeRowChangeEventHandler

        Public Overloads Sub AddConfig_WifisafeRow(ByVal row As Config_WifisafeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_WifisafeRow(ByVal Codigo As Decimal, ByVal ActivarWifisafe As Boolean, ByVal Adm As String, ByVal Pwd As String, ByVal Por_Cada_x_Euros As Decimal, ByVal Dar_x_Unidades As Decimal, ByVal Del_Plan_x As Decimal, ByVal ConsumoMinimo As Decimal, ByVal Gateway As String) As Config_WifisafeRow
            Dim rowConfig_WifisafeRow As Config_WifisafeRow = CType(Me.NewRow,Config_WifisafeRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, ActivarWifisafe, Adm, Pwd, Por_Cada_x_Euros, Dar_x_Unidades, Del_Plan_x, ConsumoMinimo, Gateway}
            rowConfig_WifisafeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_WifisafeRow)
            Return rowConfig_WifisafeRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_WifisafeRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_WifisafeRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_WifisafeDataTable = CType(MyBase.Clone,Config_WifisafeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_WifisafeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivarWifisafe = MyBase.Columns("ActivarWifisafe")
            Me.columnAdm = MyBase.Columns("Adm")
            Me.columnPwd = MyBase.Columns("Pwd")
            Me.columnPor_Cada_x_Euros = MyBase.Columns("Por_Cada_x_Euros")
            Me.columnDar_x_Unidades = MyBase.Columns("Dar_x_Unidades")
            Me.columnDel_Plan_x = MyBase.Columns("Del_Plan_x")
            Me.columnConsumoMinimo = MyBase.Columns("ConsumoMinimo")
            Me.columnGateway = MyBase.Columns("Gateway")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivarWifisafe = New Global.System.Data.DataColumn("ActivarWifisafe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarWifisafe)
            Me.columnAdm = New Global.System.Data.DataColumn("Adm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdm)
            Me.columnPwd = New Global.System.Data.DataColumn("Pwd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwd)
            Me.columnPor_Cada_x_Euros = New Global.System.Data.DataColumn("Por_Cada_x_Euros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Cada_x_Euros)
            Me.columnDar_x_Unidades = New Global.System.Data.DataColumn("Dar_x_Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDar_x_Unidades)
            Me.columnDel_Plan_x = New Global.System.Data.DataColumn("Del_Plan_x", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDel_Plan_x)
            Me.columnConsumoMinimo = New Global.System.Data.DataColumn("ConsumoMinimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumoMinimo)
            Me.columnGateway = New Global.System.Data.DataColumn("Gateway", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGateway)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_WifisafeRow() As Config_WifisafeRow
            Return CType(Me.NewRow,Config_WifisafeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_WifisafeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_WifisafeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_WifisafeRowChanged(Me, New Config_WifisafeRowChangeEvent(CType(e.Row,Config_WifisafeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_WifisafeRowChanging(Me, New Config_WifisafeRowChangeEvent(CType(e.Row,Config_WifisafeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_WifisafeRowDeleted(Me, New Config_WifisafeRowChangeEvent(CType(e.Row,Config_WifisafeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_WifisafeRowDeleting(Me, New Config_WifisafeRowChangeEvent(CType(e.Row,Config_WifisafeRow), e.Action))
        End Sub

        Public Sub RemoveConfig_WifisafeRow(ByVal row As Config_WifisafeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_WifisafeRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Wifisafe As Config_WifisafeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Wifisafe = CType(Me.Table,Config_WifisafeDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.CodigoColumn) = value
            End Set
        End Property

        Public Property ActivarWifisafe() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.ActivarWifisafeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarWifisafe' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.ActivarWifisafeColumn) = value
            End Set
        End Property

        Public Property Adm() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.AdmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adm' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.AdmColumn) = value
            End Set
        End Property

        Public Property Pwd() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.PwdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pwd' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.PwdColumn) = value
            End Set
        End Property

        Public Property Por_Cada_x_Euros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.Por_Cada_x_EurosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_Cada_x_Euros' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.Por_Cada_x_EurosColumn) = value
            End Set
        End Property

        Public Property Dar_x_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.Dar_x_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dar_x_Unidades' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.Dar_x_UnidadesColumn) = value
            End Set
        End Property

        Public Property Del_Plan_x() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.Del_Plan_xColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Del_Plan_x' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.Del_Plan_xColumn) = value
            End Set
        End Property

        Public Property ConsumoMinimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.ConsumoMinimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsumoMinimo' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.ConsumoMinimoColumn) = value
            End Set
        End Property

        Public Property Gateway() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Wifisafe.GatewayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gateway' in table 'Config_Wifisafe' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Wifisafe.GatewayColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_WifisafeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_WifisafeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_WifisafeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_WifisafeRow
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
