Option Strict Off
Option Explicit On

' Typed DataSet DsConfigSegurWifi: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigSegurWifi
    Inherits Global.System.Data.DataSet

    Private tableConfig_SegurWifi As Config_SegurWifiDataTable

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
    Public ReadOnly Property Config_SegurWifi() As Config_SegurWifiDataTable
        Get
            Return Me.tableConfig_SegurWifi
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
        Dim cln As DsConfigSegurWifi = CType(MyBase.Clone,DsConfigSegurWifi)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_SegurWifi = CType(MyBase.Tables("Config_SegurWifi"),Config_SegurWifiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_SegurWifi) Is Nothing) Then
                Me.tableConfig_SegurWifi.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigSegurWifi"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigSegurWifi.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_SegurWifi = New Config_SegurWifiDataTable()
        MyBase.Tables.Add(Me.tableConfig_SegurWifi)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_SegurWifiRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_SegurWifiRowChangeEvent)

    Partial Public Class Config_SegurWifiDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_SegurWifiRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivarSegurWifi As Global.System.Data.DataColumn

        Private columnNombrePortal As Global.System.Data.DataColumn

        Private columnPor_Cada_x_Euros As Global.System.Data.DataColumn

        Private columnDar_x_Minutos As Global.System.Data.DataColumn

        Private columnConsumoMinimo As Global.System.Data.DataColumn

        Private columnRedondearAlAlza As Global.System.Data.DataColumn

        Private columnContador As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_SegurWifi"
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

        Public ReadOnly Property ActivarSegurWifiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarSegurWifi
            End Get
        End Property

        Public ReadOnly Property NombrePortalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombrePortal
            End Get
        End Property

        Public ReadOnly Property Por_Cada_x_EurosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_Cada_x_Euros
            End Get
        End Property

        Public ReadOnly Property Dar_x_MinutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDar_x_Minutos
            End Get
        End Property

        Public ReadOnly Property ConsumoMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumoMinimo
            End Get
        End Property

        Public ReadOnly Property RedondearAlAlzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRedondearAlAlza
            End Get
        End Property

        Public ReadOnly Property ContadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_SegurWifiRow
            Get
                Return CType(Me.Rows(index),Config_SegurWifiRow)
            End Get
        End Property

        Public Event Config_SegurWifiRowChanging As Config_SegurWifiRowChangeEventHandler

        Public Event Config_SegurWifiRowChanged As Config_SegurWifiRowChangeEventHandler

        Public Event Config_SegurWifiRowDeleting As Config_SegurWifiRowChangeEventHandler

        Public Event Config_SegurWifiRowDeleted As Config_SegurWifiRowChangeEventHandler

        Public Overloads Sub AddConfig_SegurWifiRow(ByVal row As Config_SegurWifiRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_SegurWifiRow(ByVal Codigo As Decimal, ByVal ActivarSegurWifi As Boolean, ByVal NombrePortal As String, ByVal Por_Cada_x_Euros As Decimal, ByVal Dar_x_Minutos As Decimal, ByVal ConsumoMinimo As Decimal, ByVal RedondearAlAlza As Boolean, ByVal Contador As Decimal) As Config_SegurWifiRow
            Dim rowConfig_SegurWifiRow As Config_SegurWifiRow = CType(Me.NewRow,Config_SegurWifiRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, ActivarSegurWifi, NombrePortal, Por_Cada_x_Euros, Dar_x_Minutos, ConsumoMinimo, RedondearAlAlza, Contador}
            rowConfig_SegurWifiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_SegurWifiRow)
            Return rowConfig_SegurWifiRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_SegurWifiRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_SegurWifiRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_SegurWifiDataTable = CType(MyBase.Clone,Config_SegurWifiDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_SegurWifiDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivarSegurWifi = MyBase.Columns("ActivarSegurWifi")
            Me.columnNombrePortal = MyBase.Columns("NombrePortal")
            Me.columnPor_Cada_x_Euros = MyBase.Columns("Por_Cada_x_Euros")
            Me.columnDar_x_Minutos = MyBase.Columns("Dar_x_Minutos")
            Me.columnConsumoMinimo = MyBase.Columns("ConsumoMinimo")
            Me.columnRedondearAlAlza = MyBase.Columns("RedondearAlAlza")
            Me.columnContador = MyBase.Columns("Contador")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivarSegurWifi = New Global.System.Data.DataColumn("ActivarSegurWifi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarSegurWifi)
            Me.columnNombrePortal = New Global.System.Data.DataColumn("NombrePortal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombrePortal)
            Me.columnPor_Cada_x_Euros = New Global.System.Data.DataColumn("Por_Cada_x_Euros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Cada_x_Euros)
            Me.columnDar_x_Minutos = New Global.System.Data.DataColumn("Dar_x_Minutos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDar_x_Minutos)
            Me.columnConsumoMinimo = New Global.System.Data.DataColumn("ConsumoMinimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumoMinimo)
            Me.columnRedondearAlAlza = New Global.System.Data.DataColumn("RedondearAlAlza", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRedondearAlAlza)
            Me.columnContador = New Global.System.Data.DataColumn("Contador", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_SegurWifiRow() As Config_SegurWifiRow
            Return CType(Me.NewRow,Config_SegurWifiRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_SegurWifiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_SegurWifiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_SegurWifiRowChanged(Me, New Config_SegurWifiRowChangeEvent(CType(e.Row,Config_SegurWifiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_SegurWifiRowChanging(Me, New Config_SegurWifiRowChangeEvent(CType(e.Row,Config_SegurWifiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_SegurWifiRowDeleted(Me, New Config_SegurWifiRowChangeEvent(CType(e.Row,Config_SegurWifiRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_SegurWifiRowDeleting(Me, New Config_SegurWifiRowChangeEvent(CType(e.Row,Config_SegurWifiRow), e.Action))
        End Sub

        Public Sub RemoveConfig_SegurWifiRow(ByVal row As Config_SegurWifiRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_SegurWifiRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_SegurWifi As Config_SegurWifiDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_SegurWifi = CType(Me.Table,Config_SegurWifiDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SegurWifi.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_SegurWifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SegurWifi.CodigoColumn) = value
            End Set
        End Property

        Public Property ActivarSegurWifi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SegurWifi.ActivarSegurWifiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarSegurWifi' in table 'Config_SegurWifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SegurWifi.ActivarSegurWifiColumn) = value
            End Set
        End Property

        Public Property NombrePortal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SegurWifi.NombrePortalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombrePortal' in table 'Config_SegurWifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SegurWifi.NombrePortalColumn) = value
            End Set
        End Property

        Public Property Por_Cada_x_Euros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SegurWifi.Por_Cada_x_EurosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_Cada_x_Euros' in table 'Config_SegurWifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SegurWifi.Por_Cada_x_EurosColumn) = value
            End Set
        End Property

        Public Property Dar_x_Minutos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SegurWifi.Dar_x_MinutosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dar_x_Minutos' in table 'Config_SegurWifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SegurWifi.Dar_x_MinutosColumn) = value
            End Set
        End Property

        Public Property ConsumoMinimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SegurWifi.ConsumoMinimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsumoMinimo' in table 'Config_SegurWifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SegurWifi.ConsumoMinimoColumn) = value
            End Set
        End Property

        Public Property RedondearAlAlza() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SegurWifi.RedondearAlAlzaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RedondearAlAlza' in table 'Config_SegurWifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SegurWifi.RedondearAlAlzaColumn) = value
            End Set
        End Property

        Public Property Contador() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SegurWifi.ContadorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador' in table 'Config_SegurWifi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SegurWifi.ContadorColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_SegurWifiRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_SegurWifiRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_SegurWifiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_SegurWifiRow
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
