Option Strict Off
Option Explicit On

' Typed DataSet DsConfigSMS: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigSMS
    Inherits Global.System.Data.DataSet

    Private tableConfig_SMS As Config_SMSDataTable
    Private tableTextos_SMS As Textos_SMSDataTable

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
    Public ReadOnly Property Config_SMS() As Config_SMSDataTable
        Get
            Return Me.tableConfig_SMS
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Textos_SMS() As Textos_SMSDataTable
        Get
            Return Me.tableTextos_SMS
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
        Dim cln As DsConfigSMS = CType(MyBase.Clone,DsConfigSMS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_SMS = CType(MyBase.Tables("Config_SMS"),Config_SMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_SMS) Is Nothing) Then
                Me.tableConfig_SMS.InitVars
            End If
        End If
        Me.tableTextos_SMS = CType(MyBase.Tables("Textos_SMS"),Textos_SMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTextos_SMS) Is Nothing) Then
                Me.tableTextos_SMS.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigSMS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigSMS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_SMS = New Config_SMSDataTable()
        MyBase.Tables.Add(Me.tableConfig_SMS)
        Me.tableTextos_SMS = New Textos_SMSDataTable()
        MyBase.Tables.Add(Me.tableTextos_SMS)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_SMSRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_SMSRowChangeEvent)

    Partial Public Class Config_SMSDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_SMSRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnUsuario As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnRemitentePersonalizado As Global.System.Data.DataColumn

        Private columnRemitente As Global.System.Data.DataColumn

        Private columnAcuseRecibo As Global.System.Data.DataColumn

        Private columnMailAcuse As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnTelefono3 As Global.System.Data.DataColumn

        Private columnTelefono4 As Global.System.Data.DataColumn

        Private columnTelefono5 As Global.System.Data.DataColumn

        Private columnSaldo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_SMS"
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

        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property RemitentePersonalizadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemitentePersonalizado
            End Get
        End Property

        Public ReadOnly Property RemitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemitente
            End Get
        End Property

        Public ReadOnly Property AcuseReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcuseRecibo
            End Get
        End Property

        Public ReadOnly Property MailAcuseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailAcuse
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property Telefono3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono3
            End Get
        End Property

        Public ReadOnly Property Telefono4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono4
            End Get
        End Property

        Public ReadOnly Property Telefono5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono5
            End Get
        End Property

        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_SMSRow
            Get
                Return CType(Me.Rows(index),Config_SMSRow)
            End Get
        End Property

        Public Event Config_SMSRowChanging As Config_SMSRowChangeEventHandler

        Public Event Config_SMSRowChanged As Config_SMSRowChangeEventHandler

        Public Event Config_SMSRowDeleting As Config_SMSRowChangeEventHandler

        Public Event Config_SMSRowDeleted As Config_SMSRowChangeEventHandler

        Public Overloads Sub AddConfig_SMSRow(ByVal row As Config_SMSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_SMSRow(ByVal Codigo As Decimal, ByVal Usuario As String, ByVal Password As String, ByVal RemitentePersonalizado As Boolean, ByVal Remitente As String, ByVal AcuseRecibo As Boolean, ByVal MailAcuse As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Telefono3 As String, ByVal Telefono4 As String, ByVal Telefono5 As String, ByVal Saldo As Decimal) As Config_SMSRow
            Dim rowConfig_SMSRow As Config_SMSRow = CType(Me.NewRow,Config_SMSRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Usuario, Password, RemitentePersonalizado, Remitente, AcuseRecibo, MailAcuse, Telefono1, Telefono2, Telefono3, Telefono4, Telefono5, Saldo}
            rowConfig_SMSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_SMSRow)
            Return rowConfig_SMSRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_SMSRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_SMSRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_SMSDataTable = CType(MyBase.Clone,Config_SMSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_SMSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnRemitentePersonalizado = MyBase.Columns("RemitentePersonalizado")
            Me.columnRemitente = MyBase.Columns("Remitente")
            Me.columnAcuseRecibo = MyBase.Columns("AcuseRecibo")
            Me.columnMailAcuse = MyBase.Columns("MailAcuse")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnTelefono3 = MyBase.Columns("Telefono3")
            Me.columnTelefono4 = MyBase.Columns("Telefono4")
            Me.columnTelefono5 = MyBase.Columns("Telefono5")
            Me.columnSaldo = MyBase.Columns("Saldo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnRemitentePersonalizado = New Global.System.Data.DataColumn("RemitentePersonalizado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemitentePersonalizado)
            Me.columnRemitente = New Global.System.Data.DataColumn("Remitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemitente)
            Me.columnAcuseRecibo = New Global.System.Data.DataColumn("AcuseRecibo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcuseRecibo)
            Me.columnMailAcuse = New Global.System.Data.DataColumn("MailAcuse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailAcuse)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnTelefono3 = New Global.System.Data.DataColumn("Telefono3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono3)
            Me.columnTelefono4 = New Global.System.Data.DataColumn("Telefono4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono4)
            Me.columnTelefono5 = New Global.System.Data.DataColumn("Telefono5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono5)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_SMSRow() As Config_SMSRow
            Return CType(Me.NewRow,Config_SMSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_SMSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_SMSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_SMSRowChanged(Me, New Config_SMSRowChangeEvent(CType(e.Row,Config_SMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_SMSRowChanging(Me, New Config_SMSRowChangeEvent(CType(e.Row,Config_SMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_SMSRowDeleted(Me, New Config_SMSRowChangeEvent(CType(e.Row,Config_SMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_SMSRowDeleting(Me, New Config_SMSRowChangeEvent(CType(e.Row,Config_SMSRow), e.Action))
        End Sub

        Public Sub RemoveConfig_SMSRow(ByVal row As Config_SMSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_SMSRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_SMS As Config_SMSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_SMS = CType(Me.Table,Config_SMSDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.CodigoColumn) = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.UsuarioColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.PasswordColumn) = value
            End Set
        End Property

        Public Property RemitentePersonalizado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.RemitentePersonalizadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemitentePersonalizado' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.RemitentePersonalizadoColumn) = value
            End Set
        End Property

        Public Property Remitente() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.RemitenteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remitente' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.RemitenteColumn) = value
            End Set
        End Property

        Public Property AcuseRecibo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.AcuseReciboColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcuseRecibo' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.AcuseReciboColumn) = value
            End Set
        End Property

        Public Property MailAcuse() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.MailAcuseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MailAcuse' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.MailAcuseColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.Telefono2Column) = value
            End Set
        End Property

        Public Property Telefono3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.Telefono3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono3' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.Telefono3Column) = value
            End Set
        End Property

        Public Property Telefono4() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.Telefono4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono4' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.Telefono4Column) = value
            End Set
        End Property

        Public Property Telefono5() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.Telefono5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono5' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.Telefono5Column) = value
            End Set
        End Property

        Public Property Saldo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SMS.SaldoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Saldo' in table 'Config_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SMS.SaldoColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_SMSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_SMSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_SMSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_SMSRow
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
    Public Delegate Sub Textos_SMSRowChangeEventHandler(ByVal sender As Object, ByVal e As Textos_SMSRowChangeEvent)

    Partial Public Class Textos_SMSDataTable
        Inherits Global.System.Data.TypedTableBase(Of Textos_SMSRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnTexto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Textos_SMS"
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

        Public ReadOnly Property TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Textos_SMSRow
            Get
                Return CType(Me.Rows(index),Textos_SMSRow)
            End Get
        End Property

        Public Event Textos_SMSRowChanging As Textos_SMSRowChangeEventHandler

        Public Event Textos_SMSRowChanged As Textos_SMSRowChangeEventHandler

        Public Event Textos_SMSRowDeleting As Textos_SMSRowChangeEventHandler

        Public Event Textos_SMSRowDeleted As Textos_SMSRowChangeEventHandler

        Public Overloads Sub AddTextos_SMSRow(ByVal row As Textos_SMSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTextos_SMSRow(ByVal Codigo As Decimal, ByVal Texto As String) As Textos_SMSRow
            Dim rowTextos_SMSRow As Textos_SMSRow = CType(Me.NewRow,Textos_SMSRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Texto}
            rowTextos_SMSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTextos_SMSRow)
            Return rowTextos_SMSRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Textos_SMSRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Textos_SMSRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Textos_SMSDataTable = CType(MyBase.Clone,Textos_SMSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Textos_SMSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTexto = MyBase.Columns("Texto")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTexto = New Global.System.Data.DataColumn("Texto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewTextos_SMSRow() As Textos_SMSRow
            Return CType(Me.NewRow,Textos_SMSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Textos_SMSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Textos_SMSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Textos_SMSRowChanged(Me, New Textos_SMSRowChangeEvent(CType(e.Row,Textos_SMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Textos_SMSRowChanging(Me, New Textos_SMSRowChangeEvent(CType(e.Row,Textos_SMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Textos_SMSRowDeleted(Me, New Textos_SMSRowChangeEvent(CType(e.Row,Textos_SMSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Textos_SMSRowDeleting(Me, New Textos_SMSRowChangeEvent(CType(e.Row,Textos_SMSRow), e.Action))
        End Sub

        Public Sub RemoveTextos_SMSRow(ByVal row As Textos_SMSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Textos_SMSRow
        Inherits Global.System.Data.DataRow
        Private tableTextos_SMS As Textos_SMSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTextos_SMS = CType(Me.Table,Textos_SMSDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTextos_SMS.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Textos_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTextos_SMS.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTextos_SMS.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableTextos_SMS.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Texto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTextos_SMS.TextoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto' in table 'Textos_SMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTextos_SMS.TextoColumn) = value
            End Set
        End Property

        Public Function IsTextoNull() As Boolean
            Return Me.IsNull(Me.tableTextos_SMS.TextoColumn)
        End Function

        Public Sub SetTextoNull()
            Me(Me.tableTextos_SMS.TextoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Textos_SMSRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Textos_SMSRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Textos_SMSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Textos_SMSRow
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
