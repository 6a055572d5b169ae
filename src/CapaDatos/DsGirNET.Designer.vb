Option Strict Off
Option Explicit On

' Typed DataSet DsGirNET: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsGirNET
    Inherits Global.System.Data.DataSet

    Private tableConfig_GIR As Config_GIRDataTable

    Private tableConfig_GIR_RestauranteID_Terminales As Config_GIR_RestauranteID_TerminalesDataTable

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
    Public ReadOnly Property Config_GIR() As Config_GIRDataTable
        Get
            Return Me.tableConfig_GIR
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_GIR_RestauranteID_Terminales() As Config_GIR_RestauranteID_TerminalesDataTable
        Get
            Return Me.tableConfig_GIR_RestauranteID_Terminales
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
        Dim cln As DsGirNET = CType(MyBase.Clone,DsGirNET)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_GIR = CType(MyBase.Tables("Config_GIR"),Config_GIRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_GIR) Is Nothing) Then
                Me.tableConfig_GIR.InitVars
            End If
        End If
        Me.tableConfig_GIR_RestauranteID_Terminales = CType(MyBase.Tables("Config_GIR_RestauranteID_Terminales"),Config_GIR_RestauranteID_TerminalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_GIR_RestauranteID_Terminales) Is Nothing) Then
                Me.tableConfig_GIR_RestauranteID_Terminales.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsGirNET"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsGirNET.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_GIR = New Config_GIRDataTable()
        MyBase.Tables.Add(Me.tableConfig_GIR)
        Me.tableConfig_GIR_RestauranteID_Terminales = New Config_GIR_RestauranteID_TerminalesDataTable()
        MyBase.Tables.Add(Me.tableConfig_GIR_RestauranteID_Terminales)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_GIRRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_GIRRowChangeEvent)

    Public Delegate Sub Config_GIR_RestauranteID_TerminalesRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_GIR_RestauranteID_TerminalesRowChangeEvent)

    Partial Public Class Config_GIRDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_GIRRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnUsuario As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnPrimerDia As Global.System.Data.DataColumn

        Private columnHoraSegundoPlano As Global.System.Data.DataColumn

        Private columnEnvioSegundoPlano As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_GIR"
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

        Public ReadOnly Property PrimerDiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimerDia
            End Get
        End Property

        Public ReadOnly Property HoraSegundoPlanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraSegundoPlano
            End Get
        End Property

        Public ReadOnly Property EnvioSegundoPlanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvioSegundoPlano
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_GIRRow
            Get
                Return CType(Me.Rows(index),Config_GIRRow)
            End Get
        End Property

        Public Event Config_GIRRowChanging As Config_GIRRowChangeEventHandler

        Public Event Config_GIRRowChanged As Config_GIRRowChangeEventHandler

        Public Event Config_GIRRowDeleting As Config_GIRRowChangeEventHandler

        Public Event Config_GIRRowDeleted As Config_GIRRowChangeEventHandler

        Public Overloads Sub AddConfig_GIRRow(ByVal row As Config_GIRRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_GIRRow(ByVal Codigo As Decimal, ByVal Usuario As String, ByVal Password As String, ByVal PrimerDia As Date, ByVal HoraSegundoPlano As Date, ByVal EnvioSegundoPlano As Boolean) As Config_GIRRow
            Dim rowConfig_GIRRow As Config_GIRRow = CType(Me.NewRow,Config_GIRRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Usuario, Password, PrimerDia, HoraSegundoPlano, EnvioSegundoPlano}
            rowConfig_GIRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_GIRRow)
            Return rowConfig_GIRRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_GIRRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_GIRRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_GIRDataTable = CType(MyBase.Clone,Config_GIRDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_GIRDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnPrimerDia = MyBase.Columns("PrimerDia")
            Me.columnHoraSegundoPlano = MyBase.Columns("HoraSegundoPlano")
            Me.columnEnvioSegundoPlano = MyBase.Columns("EnvioSegundoPlano")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnPrimerDia = New Global.System.Data.DataColumn("PrimerDia", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimerDia)
            Me.columnHoraSegundoPlano = New Global.System.Data.DataColumn("HoraSegundoPlano", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraSegundoPlano)
            Me.columnEnvioSegundoPlano = New Global.System.Data.DataColumn("EnvioSegundoPlano", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvioSegundoPlano)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_GIRRow() As Config_GIRRow
            Return CType(Me.NewRow,Config_GIRRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_GIRRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_GIRRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_GIRRowChanged(Me, New Config_GIRRowChangeEvent(CType(e.Row,Config_GIRRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_GIRRowChanging(Me, New Config_GIRRowChangeEvent(CType(e.Row,Config_GIRRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_GIRRowDeleted(Me, New Config_GIRRowChangeEvent(CType(e.Row,Config_GIRRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_GIRRowDeleting(Me, New Config_GIRRowChangeEvent(CType(e.Row,Config_GIRRow), e.Action))
        End Sub

        Public Sub RemoveConfig_GIRRow(ByVal row As Config_GIRRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_GIRRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_GIR As Config_GIRDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_GIR = CType(Me.Table,Config_GIRDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_GIR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR.CodigoColumn) = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'Config_GIR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR.UsuarioColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_GIR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR.PasswordColumn) = value
            End Set
        End Property

        Public Property HoraSegundoPlano() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR.HoraSegundoPlanoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraSegundoPlano' in table 'Config_GIR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR.HoraSegundoPlanoColumn) = value
            End Set
        End Property

        Public Property EnvioSegundoPlano() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR.EnvioSegundoPlanoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnvioSegundoPlano' in table 'Config_GIR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR.EnvioSegundoPlanoColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_GIRRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_GIRRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_GIRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_GIRRow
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

    Partial Public Class Config_GIR_RestauranteID_TerminalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_GIR_RestauranteID_TerminalesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSublinea As Global.System.Data.DataColumn

        Private columnCodigoTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTipoVenta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_GIR_RestauranteID_Terminales"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSublinea
            End Get
        End Property

        Public ReadOnly Property CodigoTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTerminal
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property TipoVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoVenta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_GIR_RestauranteID_TerminalesRow
            Get
                Return CType(Me.Rows(index),Config_GIR_RestauranteID_TerminalesRow)
            End Get
        End Property

        Public Event Config_GIR_RestauranteID_TerminalesRowChanging As Config_GIR_RestauranteID_TerminalesRowChangeEventHandler

        Public Event Config_GIR_RestauranteID_TerminalesRowChanged As Config_GIR_RestauranteID_TerminalesRowChangeEventHandler

        Public Event Config_GIR_RestauranteID_TerminalesRowDeleting As Config_GIR_RestauranteID_TerminalesRowChangeEventHandler

        Public Event Config_GIR_RestauranteID_TerminalesRowDeleted As Config_GIR_RestauranteID_TerminalesRowChangeEventHandler

        Public Overloads Sub AddConfig_GIR_RestauranteID_TerminalesRow(ByVal row As Config_GIR_RestauranteID_TerminalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_GIR_RestauranteID_TerminalesRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Sublinea As Decimal, ByVal CodigoTerminal As String, ByVal Descripcion As String, ByVal TipoVenta As String) As Config_GIR_RestauranteID_TerminalesRow
            Dim rowConfig_GIR_RestauranteID_TerminalesRow As Config_GIR_RestauranteID_TerminalesRow = CType(Me.NewRow,Config_GIR_RestauranteID_TerminalesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Sublinea, CodigoTerminal, Descripcion, TipoVenta}
            rowConfig_GIR_RestauranteID_TerminalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_GIR_RestauranteID_TerminalesRow)
            Return rowConfig_GIR_RestauranteID_TerminalesRow
        End Function

        Public Function FindByCodigoLineaSublinea(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Sublinea As Decimal) As Config_GIR_RestauranteID_TerminalesRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea, Sublinea}),Config_GIR_RestauranteID_TerminalesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_GIR_RestauranteID_TerminalesDataTable = CType(MyBase.Clone,Config_GIR_RestauranteID_TerminalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_GIR_RestauranteID_TerminalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
            Me.columnCodigoTerminal = MyBase.Columns("CodigoTerminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTipoVenta = MyBase.Columns("TipoVenta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSublinea = New Global.System.Data.DataColumn("Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSublinea)
            Me.columnCodigoTerminal = New Global.System.Data.DataColumn("CodigoTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTipoVenta = New Global.System.Data.DataColumn("TipoVenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoVenta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea, Me.columnSublinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnSublinea.AllowDBNull = false
        End Sub

        Public Function NewConfig_GIR_RestauranteID_TerminalesRow() As Config_GIR_RestauranteID_TerminalesRow
            Return CType(Me.NewRow,Config_GIR_RestauranteID_TerminalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_GIR_RestauranteID_TerminalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_GIR_RestauranteID_TerminalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_GIR_RestauranteID_TerminalesRowChanged(Me, New Config_GIR_RestauranteID_TerminalesRowChangeEvent(CType(e.Row,Config_GIR_RestauranteID_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_GIR_RestauranteID_TerminalesRowChanging(Me, New Config_GIR_RestauranteID_TerminalesRowChangeEvent(CType(e.Row,Config_GIR_RestauranteID_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_GIR_RestauranteID_TerminalesRowDeleted(Me, New Config_GIR_RestauranteID_TerminalesRowChangeEvent(CType(e.Row,Config_GIR_RestauranteID_TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_GIR_RestauranteID_TerminalesRowDeleting(Me, New Config_GIR_RestauranteID_TerminalesRowChangeEvent(CType(e.Row,Config_GIR_RestauranteID_TerminalesRow), e.Action))
        End Sub

        Public Sub RemoveConfig_GIR_RestauranteID_TerminalesRow(ByVal row As Config_GIR_RestauranteID_TerminalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_GIR_RestauranteID_TerminalesRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_GIR_RestauranteID_Terminales As Config_GIR_RestauranteID_TerminalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_GIR_RestauranteID_Terminales = CType(Me.Table,Config_GIR_RestauranteID_TerminalesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR_RestauranteID_Terminales.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_GIR_RestauranteID_Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR_RestauranteID_Terminales.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR_RestauranteID_Terminales.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_GIR_RestauranteID_Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR_RestauranteID_Terminales.LineaColumn) = value
            End Set
        End Property

        Public Property Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR_RestauranteID_Terminales.SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sublinea' in table 'Config_GIR_RestauranteID_Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR_RestauranteID_Terminales.SublineaColumn) = value
            End Set
        End Property

        Public Property CodigoTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR_RestauranteID_Terminales.CodigoTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoTerminal' in table 'Config_GIR_RestauranteID_Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR_RestauranteID_Terminales.CodigoTerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_GIR_RestauranteID_Terminales.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_GIR_RestauranteID_Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_GIR_RestauranteID_Terminales.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_GIR_RestauranteID_Terminales.DescripcionColumn)
        End Function
    End Class

    Public Class Config_GIR_RestauranteID_TerminalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_GIR_RestauranteID_TerminalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_GIR_RestauranteID_TerminalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_GIR_RestauranteID_TerminalesRow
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
