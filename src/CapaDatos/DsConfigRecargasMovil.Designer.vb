Option Strict Off
Option Explicit On

' Typed DataSet DsConfigRecargasMovil: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigRecargasMovil
    Inherits Global.System.Data.DataSet

    Private tableConfig_RecargasMovil As Config_RecargasMovilDataTable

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
    Public ReadOnly Property Config_RecargasMovil() As Config_RecargasMovilDataTable
        Get
            Return Me.tableConfig_RecargasMovil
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
        Dim cln As DsConfigRecargasMovil = CType(MyBase.Clone,DsConfigRecargasMovil)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_RecargasMovil = CType(MyBase.Tables("Config_RecargasMovil"),Config_RecargasMovilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_RecargasMovil) Is Nothing) Then
                Me.tableConfig_RecargasMovil.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigRecargasMovil"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigRecargasMovil.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_RecargasMovil = New Config_RecargasMovilDataTable()
        MyBase.Tables.Add(Me.tableConfig_RecargasMovil)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_RecargasMovilRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_RecargasMovilRowChangeEvent)

    Partial Public Class Config_RecargasMovilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_RecargasMovilRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnMinorista As Global.System.Data.DataColumn

        Private columnUsuario As Global.System.Data.DataColumn

        Private columnClave As Global.System.Data.DataColumn

        Private columnPLU_Recargas As Global.System.Data.DataColumn

        Private columnImprimirRecibo As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin1 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp1 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen1 As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin2 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp2 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen2 As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin3 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp3 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen3 As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin4 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp4 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen4 As Global.System.Data.DataColumn

        Private columnCabeceraTicketLin5 As Global.System.Data.DataColumn

        Private columnCabeceraTicketExp5 As Global.System.Data.DataColumn

        Private columnCabeceraTicketCen5 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_RecargasMovil"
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

        Public ReadOnly Property MinoristaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinorista
            End Get
        End Property

        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        Public ReadOnly Property ClaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClave
            End Get
        End Property

        Public ReadOnly Property PLU_RecargasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Recargas
            End Get
        End Property

        Public ReadOnly Property ImprimirReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimirRecibo
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin1
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp1
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen1
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin2
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp2
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen2
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin3
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp3
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen3
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin4
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp4
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen4
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketLin5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketLin5
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketExp5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketExp5
            End Get
        End Property

        Public ReadOnly Property CabeceraTicketCen5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCabeceraTicketCen5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_RecargasMovilRow
            Get
                Return CType(Me.Rows(index),Config_RecargasMovilRow)
            End Get
        End Property

        Public Event Config_RecargasMovilRowChanging As Config_RecargasMovilRowChangeEventHandler

        Public Event Config_RecargasMovilRowChanged As Config_RecargasMovilRowChangeEventHandler

        Public Event Config_RecargasMovilRowDeleting As Config_RecargasMovilRowChangeEventHandler

        Public Event Config_RecargasMovilRowDeleted As Config_RecargasMovilRowChangeEventHandler

        Public Overloads Sub AddConfig_RecargasMovilRow(ByVal row As Config_RecargasMovilRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_RecargasMovilRow(ByVal Terminal As Decimal, ByVal Minorista As String, ByVal Usuario As String, ByVal Clave As String, ByVal PLU_Recargas As Decimal, ByVal ImprimirRecibo As Boolean, ByVal CabeceraTicketLin1 As String, ByVal CabeceraTicketExp1 As Boolean, ByVal CabeceraTicketCen1 As Boolean, ByVal CabeceraTicketLin2 As String, ByVal CabeceraTicketExp2 As Boolean, ByVal CabeceraTicketCen2 As Boolean, ByVal CabeceraTicketLin3 As String, ByVal CabeceraTicketExp3 As Boolean, ByVal CabeceraTicketCen3 As Boolean, ByVal CabeceraTicketLin4 As String, ByVal CabeceraTicketExp4 As Boolean, ByVal CabeceraTicketCen4 As Boolean, ByVal CabeceraTicketLin5 As String, ByVal CabeceraTicketExp5 As Boolean, ByVal CabeceraTicketCen5 As Boolean) As Config_RecargasMovilRow
            Dim rowConfig_RecargasMovilRow As Config_RecargasMovilRow = CType(Me.NewRow,Config_RecargasMovilRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Minorista, Usuario, Clave, PLU_Recargas, ImprimirRecibo, CabeceraTicketLin1, CabeceraTicketExp1, CabeceraTicketCen1, CabeceraTicketLin2, CabeceraTicketExp2, CabeceraTicketCen2, CabeceraTicketLin3, CabeceraTicketExp3, CabeceraTicketCen3, CabeceraTicketLin4, CabeceraTicketExp4, CabeceraTicketCen4, CabeceraTicketLin5, CabeceraTicketExp5, CabeceraTicketCen5}
            rowConfig_RecargasMovilRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_RecargasMovilRow)
            Return rowConfig_RecargasMovilRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_RecargasMovilRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_RecargasMovilRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_RecargasMovilDataTable = CType(MyBase.Clone,Config_RecargasMovilDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_RecargasMovilDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnMinorista = MyBase.Columns("Minorista")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnClave = MyBase.Columns("Clave")
            Me.columnPLU_Recargas = MyBase.Columns("PLU_Recargas")
            Me.columnImprimirRecibo = MyBase.Columns("ImprimirRecibo")
            Me.columnCabeceraTicketLin1 = MyBase.Columns("CabeceraTicketLin1")
            Me.columnCabeceraTicketExp1 = MyBase.Columns("CabeceraTicketExp1")
            Me.columnCabeceraTicketCen1 = MyBase.Columns("CabeceraTicketCen1")
            Me.columnCabeceraTicketLin2 = MyBase.Columns("CabeceraTicketLin2")
            Me.columnCabeceraTicketExp2 = MyBase.Columns("CabeceraTicketExp2")
            Me.columnCabeceraTicketCen2 = MyBase.Columns("CabeceraTicketCen2")
            Me.columnCabeceraTicketLin3 = MyBase.Columns("CabeceraTicketLin3")
            Me.columnCabeceraTicketExp3 = MyBase.Columns("CabeceraTicketExp3")
            Me.columnCabeceraTicketCen3 = MyBase.Columns("CabeceraTicketCen3")
            Me.columnCabeceraTicketLin4 = MyBase.Columns("CabeceraTicketLin4")
            Me.columnCabeceraTicketExp4 = MyBase.Columns("CabeceraTicketExp4")
            Me.columnCabeceraTicketCen4 = MyBase.Columns("CabeceraTicketCen4")
            Me.columnCabeceraTicketLin5 = MyBase.Columns("CabeceraTicketLin5")
            Me.columnCabeceraTicketExp5 = MyBase.Columns("CabeceraTicketExp5")
            Me.columnCabeceraTicketCen5 = MyBase.Columns("CabeceraTicketCen5")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnMinorista = New Global.System.Data.DataColumn("Minorista", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinorista)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnClave = New Global.System.Data.DataColumn("Clave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClave)
            Me.columnPLU_Recargas = New Global.System.Data.DataColumn("PLU_Recargas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Recargas)
            Me.columnImprimirRecibo = New Global.System.Data.DataColumn("ImprimirRecibo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImprimirRecibo)
            Me.columnCabeceraTicketLin1 = New Global.System.Data.DataColumn("CabeceraTicketLin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin1)
            Me.columnCabeceraTicketExp1 = New Global.System.Data.DataColumn("CabeceraTicketExp1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp1)
            Me.columnCabeceraTicketCen1 = New Global.System.Data.DataColumn("CabeceraTicketCen1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen1)
            Me.columnCabeceraTicketLin2 = New Global.System.Data.DataColumn("CabeceraTicketLin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin2)
            Me.columnCabeceraTicketExp2 = New Global.System.Data.DataColumn("CabeceraTicketExp2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp2)
            Me.columnCabeceraTicketCen2 = New Global.System.Data.DataColumn("CabeceraTicketCen2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen2)
            Me.columnCabeceraTicketLin3 = New Global.System.Data.DataColumn("CabeceraTicketLin3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin3)
            Me.columnCabeceraTicketExp3 = New Global.System.Data.DataColumn("CabeceraTicketExp3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp3)
            Me.columnCabeceraTicketCen3 = New Global.System.Data.DataColumn("CabeceraTicketCen3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen3)
            Me.columnCabeceraTicketLin4 = New Global.System.Data.DataColumn("CabeceraTicketLin4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin4)
            Me.columnCabeceraTicketExp4 = New Global.System.Data.DataColumn("CabeceraTicketExp4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp4)
            Me.columnCabeceraTicketCen4 = New Global.System.Data.DataColumn("CabeceraTicketCen4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen4)
            Me.columnCabeceraTicketLin5 = New Global.System.Data.DataColumn("CabeceraTicketLin5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketLin5)
            Me.columnCabeceraTicketExp5 = New Global.System.Data.DataColumn("CabeceraTicketExp5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketExp5)
            Me.columnCabeceraTicketCen5 = New Global.System.Data.DataColumn("CabeceraTicketCen5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCabeceraTicketCen5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_RecargasMovilRow() As Config_RecargasMovilRow
            Return CType(Me.NewRow,Config_RecargasMovilRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_RecargasMovilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_RecargasMovilRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_RecargasMovilRowChanged(Me, New Config_RecargasMovilRowChangeEvent(CType(e.Row,Config_RecargasMovilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_RecargasMovilRowChanging(Me, New Config_RecargasMovilRowChangeEvent(CType(e.Row,Config_RecargasMovilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_RecargasMovilRowDeleted(Me, New Config_RecargasMovilRowChangeEvent(CType(e.Row,Config_RecargasMovilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_RecargasMovilRowDeleting(Me, New Config_RecargasMovilRowChangeEvent(CType(e.Row,Config_RecargasMovilRow), e.Action))
        End Sub

        Public Sub RemoveConfig_RecargasMovilRow(ByVal row As Config_RecargasMovilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_RecargasMovilRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_RecargasMovil As Config_RecargasMovilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_RecargasMovil = CType(Me.Table,Config_RecargasMovilDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.TerminalColumn) = value
            End Set
        End Property

        Public Property Minorista() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.MinoristaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minorista' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.MinoristaColumn) = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.UsuarioColumn) = value
            End Set
        End Property

        Public Property Clave() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.ClaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clave' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.ClaveColumn) = value
            End Set
        End Property

        Public Property PLU_Recargas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.PLU_RecargasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Recargas' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.PLU_RecargasColumn) = value
            End Set
        End Property

        Public Property ImprimirRecibo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.ImprimirReciboColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImprimirRecibo' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.ImprimirReciboColumn) = value
            End Set
        End Property

        Public Property CabeceraTicketLin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin1' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin1Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp1' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp1Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen1' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen1Column) = value
            End Set
        End Property

        Public Property CabeceraTicketLin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin2' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin2Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp2' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp2Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen2' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen2Column) = value
            End Set
        End Property

        Public Property CabeceraTicketLin3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin3' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin3Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp3' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp3Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen3' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen3Column) = value
            End Set
        End Property

        Public Property CabeceraTicketLin4() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin4' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin4Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp4' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp4Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen4' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen4Column) = value
            End Set
        End Property

        Public Property CabeceraTicketLin5() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketLin5' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketLin5Column) = value
            End Set
        End Property

        Public Property CabeceraTicketExp5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketExp5' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketExp5Column) = value
            End Set
        End Property

        Public Property CabeceraTicketCen5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CabeceraTicketCen5' in table 'Config_RecargasMovil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_RecargasMovil.CabeceraTicketCen5Column) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_RecargasMovil.TerminalColumn)
        End Function
    End Class

    Public Class Config_RecargasMovilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_RecargasMovilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_RecargasMovilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_RecargasMovilRow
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
