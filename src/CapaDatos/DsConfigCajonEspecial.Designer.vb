Option Strict Off
Option Explicit On

' Typed DataSet DsConfigCajonEspecial: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigCajonEspecial
    Inherits Global.System.Data.DataSet

    Private tableConfig_CajonEspecial As Config_CajonEspecialDataTable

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
    Public ReadOnly Property Config_CajonEspecial() As Config_CajonEspecialDataTable
        Get
            Return Me.tableConfig_CajonEspecial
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
        Dim cln As DsConfigCajonEspecial = CType(MyBase.Clone,DsConfigCajonEspecial)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_CajonEspecial = CType(MyBase.Tables("Config_CajonEspecial"),Config_CajonEspecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_CajonEspecial) Is Nothing) Then
                Me.tableConfig_CajonEspecial.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigCajonEspecial"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigCajonEspecial.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_CajonEspecial = New Config_CajonEspecialDataTable()
        MyBase.Tables.Add(Me.tableConfig_CajonEspecial)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_CajonEspecialRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_CajonEspecialRowChangeEvent)

    Partial Public Class Config_CajonEspecialDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_CajonEspecialRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnActivo As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnDb2CashIP As Global.System.Data.DataColumn

        Private columnSmartTill__EPOS_xml_files As Global.System.Data.DataColumn

        Private columnSmartTill_TILL_Folder As Global.System.Data.DataColumn

        Private columnSmartTill_DISreport_Folder As Global.System.Data.DataColumn

        Private columnSmartTill_STA_Folder As Global.System.Data.DataColumn

        Private columnSmartTill_XML_Output_Folder As Global.System.Data.DataColumn

        Private columnSmartTill_ModoDemo As Global.System.Data.DataColumn

        Private columnSmartTill_DataFolder As Global.System.Data.DataColumn

        Private columnSmartTill_ProgarmFolder As Global.System.Data.DataColumn

        Private columnSmartTill_VerDiscrepancias As Global.System.Data.DataColumn

        Private columnSmartTill_DiscrepanciaMinima As Global.System.Data.DataColumn

        Private columnSmartTill_GestionarDeposito As Global.System.Data.DataColumn

        Private columnSmartTill_SerialPort As Global.System.Data.DataColumn

        Private columnSmartTill_IPaddress As Global.System.Data.DataColumn

        Private columnSmartTill_IPport As Global.System.Data.DataColumn

        Private columnSmartTill_ForzarDepositoCaja As Global.System.Data.DataColumn

        Private columnSmartTill_TestConexion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_CajonEspecial"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Db2CashIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDb2CashIP
            End Get
        End Property

        Public ReadOnly Property SmartTill__EPOS_xml_filesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill__EPOS_xml_files
            End Get
        End Property

        Public ReadOnly Property SmartTill_TILL_FolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_TILL_Folder
            End Get
        End Property

        Public ReadOnly Property SmartTill_DISreport_FolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_DISreport_Folder
            End Get
        End Property

        Public ReadOnly Property SmartTill_STA_FolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_STA_Folder
            End Get
        End Property

        Public ReadOnly Property SmartTill_XML_Output_FolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_XML_Output_Folder
            End Get
        End Property

        Public ReadOnly Property SmartTill_ModoDemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_ModoDemo
            End Get
        End Property

        Public ReadOnly Property SmartTill_DataFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_DataFolder
            End Get
        End Property

        Public ReadOnly Property SmartTill_ProgarmFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_ProgarmFolder
            End Get
        End Property

        Public ReadOnly Property SmartTill_VerDiscrepanciasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_VerDiscrepancias
            End Get
        End Property

        Public ReadOnly Property SmartTill_DiscrepanciaMinimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_DiscrepanciaMinima
            End Get
        End Property

        Public ReadOnly Property SmartTill_GestionarDepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_GestionarDeposito
            End Get
        End Property

        Public ReadOnly Property SmartTill_SerialPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_SerialPort
            End Get
        End Property

        Public ReadOnly Property SmartTill_IPaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_IPaddress
            End Get
        End Property

        Public ReadOnly Property SmartTill_IPportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_IPport
            End Get
        End Property

        Public ReadOnly Property SmartTill_ForzarDepositoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_ForzarDepositoCaja
            End Get
        End Property

        Public ReadOnly Property SmartTill_TestConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmartTill_TestConexion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_CajonEspecialRow
            Get
                Return CType(Me.Rows(index),Config_CajonEspecialRow)
            End Get
        End Property

        Public Event Config_CajonEspecialRowChanging As Config_CajonEspecialRowChangeEventHandler

        Public Event Config_CajonEspecialRowChanged As Config_CajonEspecialRowChangeEventHandler

        Public Event Config_CajonEspecialRowDeleting As Config_CajonEspecialRowChangeEventHandler

        Public Event Config_CajonEspecialRowDeleted As Config_CajonEspecialRowChangeEventHandler

        Public Overloads Sub AddConfig_CajonEspecialRow(ByVal row As Config_CajonEspecialRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_CajonEspecialRow(ByVal Terminal As Decimal, ByVal Activo As Boolean, ByVal Tipo As Decimal, ByVal Db2CashIP As String, ByVal SmartTill__EPOS_xml_files As String, ByVal SmartTill_TILL_Folder As String, ByVal SmartTill_DISreport_Folder As String, ByVal SmartTill_STA_Folder As String, ByVal SmartTill_XML_Output_Folder As String, ByVal SmartTill_ModoDemo As Boolean, ByVal SmartTill_DataFolder As String, ByVal SmartTill_ProgarmFolder As String, ByVal SmartTill_VerDiscrepancias As Boolean, ByVal SmartTill_DiscrepanciaMinima As Decimal, ByVal SmartTill_GestionarDeposito As Boolean, ByVal SmartTill_SerialPort As Decimal, ByVal SmartTill_IPaddress As String, ByVal SmartTill_IPport As Decimal, ByVal SmartTill_ForzarDepositoCaja As Boolean, ByVal SmartTill_TestConexion As Boolean) As Config_CajonEspecialRow
            Dim rowConfig_CajonEspecialRow As Config_CajonEspecialRow = CType(Me.NewRow,Config_CajonEspecialRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Activo, Tipo, Db2CashIP, SmartTill__EPOS_xml_files, SmartTill_TILL_Folder, SmartTill_DISreport_Folder, SmartTill_STA_Folder, SmartTill_XML_Output_Folder, SmartTill_ModoDemo, SmartTill_DataFolder, SmartTill_ProgarmFolder, SmartTill_VerDiscrepancias, SmartTill_DiscrepanciaMinima, SmartTill_GestionarDeposito, SmartTill_SerialPort, SmartTill_IPaddress, SmartTill_IPport, SmartTill_ForzarDepositoCaja, SmartTill_TestConexion}
            rowConfig_CajonEspecialRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_CajonEspecialRow)
            Return rowConfig_CajonEspecialRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_CajonEspecialRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_CajonEspecialRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_CajonEspecialDataTable = CType(MyBase.Clone,Config_CajonEspecialDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_CajonEspecialDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnDb2CashIP = MyBase.Columns("Db2CashIP")
            Me.columnSmartTill__EPOS_xml_files = MyBase.Columns("SmartTill__EPOS_xml_files")
            Me.columnSmartTill_TILL_Folder = MyBase.Columns("SmartTill_TILL_Folder")
            Me.columnSmartTill_DISreport_Folder = MyBase.Columns("SmartTill_DISreport_Folder")
            Me.columnSmartTill_STA_Folder = MyBase.Columns("SmartTill_STA_Folder")
            Me.columnSmartTill_XML_Output_Folder = MyBase.Columns("SmartTill_XML_Output_Folder")
            Me.columnSmartTill_ModoDemo = MyBase.Columns("SmartTill_ModoDemo")
            Me.columnSmartTill_DataFolder = MyBase.Columns("SmartTill_DataFolder")
            Me.columnSmartTill_ProgarmFolder = MyBase.Columns("SmartTill_ProgarmFolder")
            Me.columnSmartTill_VerDiscrepancias = MyBase.Columns("SmartTill_VerDiscrepancias")
            Me.columnSmartTill_DiscrepanciaMinima = MyBase.Columns("SmartTill_DiscrepanciaMinima")
            Me.columnSmartTill_GestionarDeposito = MyBase.Columns("SmartTill_GestionarDeposito")
            Me.columnSmartTill_SerialPort = MyBase.Columns("SmartTill_SerialPort")
            Me.columnSmartTill_IPaddress = MyBase.Columns("SmartTill_IPaddress")
            Me.columnSmartTill_IPport = MyBase.Columns("SmartTill_IPport")
            Me.columnSmartTill_ForzarDepositoCaja = MyBase.Columns("SmartTill_ForzarDepositoCaja")
            Me.columnSmartTill_TestConexion = MyBase.Columns("SmartTill_TestConexion")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnDb2CashIP = New Global.System.Data.DataColumn("Db2CashIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDb2CashIP)
            Me.columnSmartTill__EPOS_xml_files = New Global.System.Data.DataColumn("SmartTill__EPOS_xml_files", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill__EPOS_xml_files)
            Me.columnSmartTill_TILL_Folder = New Global.System.Data.DataColumn("SmartTill_TILL_Folder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_TILL_Folder)
            Me.columnSmartTill_DISreport_Folder = New Global.System.Data.DataColumn("SmartTill_DISreport_Folder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_DISreport_Folder)
            Me.columnSmartTill_STA_Folder = New Global.System.Data.DataColumn("SmartTill_STA_Folder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_STA_Folder)
            Me.columnSmartTill_XML_Output_Folder = New Global.System.Data.DataColumn("SmartTill_XML_Output_Folder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_XML_Output_Folder)
            Me.columnSmartTill_ModoDemo = New Global.System.Data.DataColumn("SmartTill_ModoDemo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_ModoDemo)
            Me.columnSmartTill_DataFolder = New Global.System.Data.DataColumn("SmartTill_DataFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_DataFolder)
            Me.columnSmartTill_ProgarmFolder = New Global.System.Data.DataColumn("SmartTill_ProgarmFolder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_ProgarmFolder)
            Me.columnSmartTill_VerDiscrepancias = New Global.System.Data.DataColumn("SmartTill_VerDiscrepancias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_VerDiscrepancias)
            Me.columnSmartTill_DiscrepanciaMinima = New Global.System.Data.DataColumn("SmartTill_DiscrepanciaMinima", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_DiscrepanciaMinima)
            Me.columnSmartTill_GestionarDeposito = New Global.System.Data.DataColumn("SmartTill_GestionarDeposito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_GestionarDeposito)
            Me.columnSmartTill_SerialPort = New Global.System.Data.DataColumn("SmartTill_SerialPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_SerialPort)
            Me.columnSmartTill_IPaddress = New Global.System.Data.DataColumn("SmartTill_IPaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_IPaddress)
            Me.columnSmartTill_IPport = New Global.System.Data.DataColumn("SmartTill_IPport", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_IPport)
            Me.columnSmartTill_ForzarDepositoCaja = New Global.System.Data.DataColumn("SmartTill_ForzarDepositoCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_ForzarDepositoCaja)
            Me.columnSmartTill_TestConexion = New Global.System.Data.DataColumn("SmartTill_TestConexion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmartTill_TestConexion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_CajonEspecialRow() As Config_CajonEspecialRow
            Return CType(Me.NewRow,Config_CajonEspecialRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_CajonEspecialRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_CajonEspecialRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_CajonEspecialRowChanged(Me, New Config_CajonEspecialRowChangeEvent(CType(e.Row,Config_CajonEspecialRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_CajonEspecialRowChanging(Me, New Config_CajonEspecialRowChangeEvent(CType(e.Row,Config_CajonEspecialRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_CajonEspecialRowDeleted(Me, New Config_CajonEspecialRowChangeEvent(CType(e.Row,Config_CajonEspecialRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_CajonEspecialRowDeleting(Me, New Config_CajonEspecialRowChangeEvent(CType(e.Row,Config_CajonEspecialRow), e.Action))
        End Sub

        Public Sub RemoveConfig_CajonEspecialRow(ByVal row As Config_CajonEspecialRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_CajonEspecialRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_CajonEspecial As Config_CajonEspecialDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_CajonEspecial = CType(Me.Table,Config_CajonEspecialDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.TerminalColumn) = value
            End Set
        End Property

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.ActivoColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.TipoColumn) = value
            End Set
        End Property

        Public Property Db2CashIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.Db2CashIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Db2CashIP' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.Db2CashIPColumn) = value
            End Set
        End Property

        Public Property SmartTill__EPOS_xml_files() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill__EPOS_xml_filesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill__EPOS_xml_files' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill__EPOS_xml_filesColumn) = value
            End Set
        End Property

        Public Property SmartTill_TILL_Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_TILL_FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_TILL_Folder' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_TILL_FolderColumn) = value
            End Set
        End Property

        Public Property SmartTill_DISreport_Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_DISreport_FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_DISreport_Folder' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_DISreport_FolderColumn) = value
            End Set
        End Property

        Public Property SmartTill_STA_Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_STA_FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_STA_Folder' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_STA_FolderColumn) = value
            End Set
        End Property

        Public Property SmartTill_XML_Output_Folder() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_XML_Output_FolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_XML_Output_Folder' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_XML_Output_FolderColumn) = value
            End Set
        End Property

        Public Property SmartTill_ModoDemo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_ModoDemoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_ModoDemo' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_ModoDemoColumn) = value
            End Set
        End Property

        Public Property SmartTill_DataFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_DataFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_DataFolder' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_DataFolderColumn) = value
            End Set
        End Property

        Public Property SmartTill_ProgarmFolder() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_ProgarmFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_ProgarmFolder' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_ProgarmFolderColumn) = value
            End Set
        End Property

        Public Property SmartTill_VerDiscrepancias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_VerDiscrepanciasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_VerDiscrepancias' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_VerDiscrepanciasColumn) = value
            End Set
        End Property

        Public Property SmartTill_DiscrepanciaMinima() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_DiscrepanciaMinimaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_DiscrepanciaMinima' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_DiscrepanciaMinimaColumn) = value
            End Set
        End Property

        Public Property SmartTill_GestionarDeposito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_GestionarDepositoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_GestionarDeposito' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_GestionarDepositoColumn) = value
            End Set
        End Property

        Public Property SmartTill_SerialPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_SerialPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_SerialPort' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_SerialPortColumn) = value
            End Set
        End Property

        Public Property SmartTill_IPaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_IPaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_IPaddress' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_IPaddressColumn) = value
            End Set
        End Property

        Public Property SmartTill_IPport() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_IPportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_IPport' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_IPportColumn) = value
            End Set
        End Property

        Public Property SmartTill_TestConexion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonEspecial.SmartTill_TestConexionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmartTill_TestConexion' in table 'Config_CajonEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonEspecial.SmartTill_TestConexionColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CajonEspecial.TerminalColumn)
        End Function
    End Class

    Public Class Config_CajonEspecialRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_CajonEspecialRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_CajonEspecialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_CajonEspecialRow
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
