Option Strict Off
Option Explicit On

' Typed DataSet DsBotoneraConfigTeclas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsBotoneraConfigTeclas
    Inherits Global.System.Data.DataSet

    Private tableBotoneraTPVConfigTeclas As BotoneraTPVConfigTeclasDataTable

    Private tableBotoneraTPVConfigTeclas_Cabecera As BotoneraTPVConfigTeclas_CabeceraDataTable

    Private relationFK_BotoneraTPVConfigTeclas_BotoneraTPVConfigTeclas_Cabecera As Global.System.Data.DataRelation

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
    Public ReadOnly Property BotoneraTPVConfigTeclas() As BotoneraTPVConfigTeclasDataTable
        Get
            Return Me.tableBotoneraTPVConfigTeclas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BotoneraTPVConfigTeclas_Cabecera() As BotoneraTPVConfigTeclas_CabeceraDataTable
        Get
            Return Me.tableBotoneraTPVConfigTeclas_Cabecera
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
        Dim cln As DsBotoneraConfigTeclas = CType(MyBase.Clone,DsBotoneraConfigTeclas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBotoneraTPVConfigTeclas = CType(MyBase.Tables("BotoneraTPVConfigTeclas"),BotoneraTPVConfigTeclasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBotoneraTPVConfigTeclas) Is Nothing) Then
                Me.tableBotoneraTPVConfigTeclas.InitVars
            End If
        End If
        Me.tableBotoneraTPVConfigTeclas_Cabecera = CType(MyBase.Tables("BotoneraTPVConfigTeclas_Cabecera"),BotoneraTPVConfigTeclas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBotoneraTPVConfigTeclas_Cabecera) Is Nothing) Then
                Me.tableBotoneraTPVConfigTeclas_Cabecera.InitVars
            End If
        End If
        Me.relationFK_BotoneraTPVConfigTeclas_BotoneraTPVConfigTeclas_Cabecera = Me.Relations("FK_BotoneraTPVConfigTeclas_BotoneraTPVConfigTeclas_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsBotoneraConfigTeclas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsBotoneraConfigTeclas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBotoneraTPVConfigTeclas = New BotoneraTPVConfigTeclasDataTable()
        MyBase.Tables.Add(Me.tableBotoneraTPVConfigTeclas)
        Me.tableBotoneraTPVConfigTeclas_Cabecera = New BotoneraTPVConfigTeclas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableBotoneraTPVConfigTeclas_Cabecera)
        Me.relationFK_BotoneraTPVConfigTeclas_BotoneraTPVConfigTeclas_Cabecera = New Global.System.Data.DataRelation("FK_BotoneraTPVConfigTeclas_BotoneraTPVConfigTeclas_Cabecera", New Global.System.Data.DataColumn() {Me.tableBotoneraTPVConfigTeclas_Cabecera.CodigoTerminalColumn}, New Global.System.Data.DataColumn() {Me.tableBotoneraTPVConfigTeclas.CodigoTerminalColumn}, false)
        Me.Relations.Add(Me.relationFK_BotoneraTPVConfigTeclas_BotoneraTPVConfigTeclas_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub BotoneraTPVConfigTeclasRowChangeEventHandler(ByVal sender As Object, ByVal e As BotoneraTPVConfigTeclasRowChangeEvent)

    Public Delegate Sub BotoneraTPVConfigTeclas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As BotoneraTPVConfigTeclas_CabeceraRowChangeEvent)

    Partial Public Class BotoneraTPVConfigTeclasDataTable
        Inherits Global.System.Data.TypedTableBase(Of BotoneraTPVConfigTeclasRow)

        Private columnCodigoTerminal As Global.System.Data.DataColumn

        Private columnFuncion As Global.System.Data.DataColumn

        Private columnFuncionInterna As Global.System.Data.DataColumn

        Private columnAlt As Global.System.Data.DataColumn

        Private columnCtrl As Global.System.Data.DataColumn

        Private columnShift As Global.System.Data.DataColumn

        Private columnKeyCode As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BotoneraTPVConfigTeclas"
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

        Public ReadOnly Property CodigoTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTerminal
            End Get
        End Property

        Public ReadOnly Property FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncion
            End Get
        End Property

        Public ReadOnly Property FuncionInternaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncionInterna
            End Get
        End Property

        Public ReadOnly Property AltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlt
            End Get
        End Property

        Public ReadOnly Property CtrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtrl
            End Get
        End Property

        Public ReadOnly Property ShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShift
            End Get
        End Property

        Public ReadOnly Property KeyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyCode
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BotoneraTPVConfigTeclasRow
            Get
                Return CType(Me.Rows(index),BotoneraTPVConfigTeclasRow)
            End Get
        End Property

        Public Event BotoneraTPVConfigTeclasRowChanging As BotoneraTPVConfigTeclasRowChangeEventHandler

        Public Event BotoneraTPVConfigTeclasRowChanged As BotoneraTPVConfigTeclasRowChangeEventHandler

        Public Event BotoneraTPVConfigTeclasRowDeleting As BotoneraTPVConfigTeclasRowChangeEventHandler

        Public Event BotoneraTPVConfigTeclasRowDeleted As BotoneraTPVConfigTeclasRowChangeEventHandler

        Public Overloads Sub AddBotoneraTPVConfigTeclasRow(ByVal row As BotoneraTPVConfigTeclasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBotoneraTPVConfigTeclasRow(ByVal CodigoTerminal As Decimal, ByVal Funcion As Integer, ByVal FuncionInterna As Integer, ByVal Alt As Boolean, ByVal Ctrl As Boolean, ByVal Shift As Boolean, ByVal KeyCode As Integer) As BotoneraTPVConfigTeclasRow
            Dim rowBotoneraTPVConfigTeclasRow As BotoneraTPVConfigTeclasRow = CType(Me.NewRow,BotoneraTPVConfigTeclasRow)
            Dim columnValuesArray() As Object = New Object() {CodigoTerminal, Funcion, FuncionInterna, Alt, Ctrl, Shift, KeyCode}
            rowBotoneraTPVConfigTeclasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBotoneraTPVConfigTeclasRow)
            Return rowBotoneraTPVConfigTeclasRow
        End Function

        Public Function FindByCodigoTerminalFuncionFuncionInterna(ByVal CodigoTerminal As Decimal, ByVal Funcion As Integer, ByVal FuncionInterna As Integer) As BotoneraTPVConfigTeclasRow
            Return CType(Me.Rows.Find(New Object() {CodigoTerminal, Funcion, FuncionInterna}),BotoneraTPVConfigTeclasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BotoneraTPVConfigTeclasDataTable = CType(MyBase.Clone,BotoneraTPVConfigTeclasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BotoneraTPVConfigTeclasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigoTerminal = MyBase.Columns("CodigoTerminal")
            Me.columnFuncion = MyBase.Columns("Funcion")
            Me.columnFuncionInterna = MyBase.Columns("FuncionInterna")
            Me.columnAlt = MyBase.Columns("Alt")
            Me.columnCtrl = MyBase.Columns("Ctrl")
            Me.columnShift = MyBase.Columns("Shift")
            Me.columnKeyCode = MyBase.Columns("KeyCode")
        End Sub

        Private Sub InitClass()
            Me.columnCodigoTerminal = New Global.System.Data.DataColumn("CodigoTerminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTerminal)
            Me.columnFuncion = New Global.System.Data.DataColumn("Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncion)
            Me.columnFuncionInterna = New Global.System.Data.DataColumn("FuncionInterna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncionInterna)
            Me.columnAlt = New Global.System.Data.DataColumn("Alt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlt)
            Me.columnCtrl = New Global.System.Data.DataColumn("Ctrl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrl)
            Me.columnShift = New Global.System.Data.DataColumn("Shift", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShift)
            Me.columnKeyCode = New Global.System.Data.DataColumn("KeyCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigoTerminal, Me.columnFuncion, Me.columnFuncionInterna}, true))
            Me.columnCodigoTerminal.AllowDBNull = false
            Me.columnFuncion.AllowDBNull = false
            Me.columnFuncionInterna.AllowDBNull = false
        End Sub

        Public Function NewBotoneraTPVConfigTeclasRow() As BotoneraTPVConfigTeclasRow
            Return CType(Me.NewRow,BotoneraTPVConfigTeclasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BotoneraTPVConfigTeclasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BotoneraTPVConfigTeclasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BotoneraTPVConfigTeclasRowChanged(Me, New BotoneraTPVConfigTeclasRowChangeEvent(CType(e.Row,BotoneraTPVConfigTeclasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BotoneraTPVConfigTeclasRowChanging(Me, New BotoneraTPVConfigTeclasRowChangeEvent(CType(e.Row,BotoneraTPVConfigTeclasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BotoneraTPVConfigTeclasRowDeleted(Me, New BotoneraTPVConfigTeclasRowChangeEvent(CType(e.Row,BotoneraTPVConfigTeclasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BotoneraTPVConfigTeclasRowDeleting(Me, New BotoneraTPVConfigTeclasRowChangeEvent(CType(e.Row,BotoneraTPVConfigTeclasRow), e.Action))
        End Sub

        Public Sub RemoveBotoneraTPVConfigTeclasRow(ByVal row As BotoneraTPVConfigTeclasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BotoneraTPVConfigTeclasRow
        Inherits Global.System.Data.DataRow

        Private tableBotoneraTPVConfigTeclas As BotoneraTPVConfigTeclasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBotoneraTPVConfigTeclas = CType(Me.Table,BotoneraTPVConfigTeclasDataTable)
        End Sub

        Public Property CodigoTerminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas.CodigoTerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoTerminal' in table 'BotoneraTPVConfigTeclas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas.CodigoTerminalColumn) = value
            End Set
        End Property

        Public Property Funcion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas.FuncionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funcion' in table 'BotoneraTPVConfigTeclas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas.FuncionColumn) = value
            End Set
        End Property

        Public Property Alt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas.AltColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alt' in table 'BotoneraTPVConfigTeclas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas.AltColumn) = value
            End Set
        End Property

        Public Property Ctrl() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas.CtrlColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctrl' in table 'BotoneraTPVConfigTeclas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas.CtrlColumn) = value
            End Set
        End Property

        Public Property Shift() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas.ShiftColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shift' in table 'BotoneraTPVConfigTeclas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas.ShiftColumn) = value
            End Set
        End Property

        Public Property KeyCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas.KeyCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyCode' in table 'BotoneraTPVConfigTeclas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas.KeyCodeColumn) = value
            End Set
        End Property
    End Class

    Public Class BotoneraTPVConfigTeclasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BotoneraTPVConfigTeclasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BotoneraTPVConfigTeclasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BotoneraTPVConfigTeclasRow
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

    ' The header of a terminal's key configuration: the terminal, its description and whether it is
    ' a PC scale (the key editor shows them above the keys).
    Partial Public Class BotoneraTPVConfigTeclas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of BotoneraTPVConfigTeclas_CabeceraRow)

        Private columnCodigoTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnEsBalanzaPC As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BotoneraTPVConfigTeclas_Cabecera"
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

        Public ReadOnly Property EsBalanzaPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsBalanzaPC
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BotoneraTPVConfigTeclas_CabeceraRow
            Get
                Return CType(Me.Rows(index),BotoneraTPVConfigTeclas_CabeceraRow)
            End Get
        End Property

        Public Event BotoneraTPVConfigTeclas_CabeceraRowChanging As BotoneraTPVConfigTeclas_CabeceraRowChangeEventHandler

        Public Event BotoneraTPVConfigTeclas_CabeceraRowChanged As BotoneraTPVConfigTeclas_CabeceraRowChangeEventHandler

        Public Event BotoneraTPVConfigTeclas_CabeceraRowDeleting As BotoneraTPVConfigTeclas_CabeceraRowChangeEventHandler

        Public Event BotoneraTPVConfigTeclas_CabeceraRowDeleted As BotoneraTPVConfigTeclas_CabeceraRowChangeEventHandler

        Public Overloads Sub AddBotoneraTPVConfigTeclas_CabeceraRow(ByVal row As BotoneraTPVConfigTeclas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBotoneraTPVConfigTeclas_CabeceraRow(ByVal CodigoTerminal As Decimal, ByVal Descripcion As String, ByVal EsBalanzaPC As Boolean) As BotoneraTPVConfigTeclas_CabeceraRow
            Dim rowBotoneraTPVConfigTeclas_CabeceraRow As BotoneraTPVConfigTeclas_CabeceraRow = CType(Me.NewRow,BotoneraTPVConfigTeclas_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {CodigoTerminal, Descripcion, EsBalanzaPC}
            rowBotoneraTPVConfigTeclas_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBotoneraTPVConfigTeclas_CabeceraRow)
            Return rowBotoneraTPVConfigTeclas_CabeceraRow
        End Function

        Public Function FindByCodigoTerminal(ByVal CodigoTerminal As Decimal) As BotoneraTPVConfigTeclas_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {CodigoTerminal}),BotoneraTPVConfigTeclas_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BotoneraTPVConfigTeclas_CabeceraDataTable = CType(MyBase.Clone,BotoneraTPVConfigTeclas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BotoneraTPVConfigTeclas_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigoTerminal = MyBase.Columns("CodigoTerminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnEsBalanzaPC = MyBase.Columns("EsBalanzaPC")
        End Sub

        Private Sub InitClass()
            Me.columnCodigoTerminal = New Global.System.Data.DataColumn("CodigoTerminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnEsBalanzaPC = New Global.System.Data.DataColumn("EsBalanzaPC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsBalanzaPC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigoTerminal}, true))
            Me.columnCodigoTerminal.AllowDBNull = false
        End Sub

        Public Function NewBotoneraTPVConfigTeclas_CabeceraRow() As BotoneraTPVConfigTeclas_CabeceraRow
            Return CType(Me.NewRow,BotoneraTPVConfigTeclas_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BotoneraTPVConfigTeclas_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BotoneraTPVConfigTeclas_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BotoneraTPVConfigTeclas_CabeceraRowChanged(Me, New BotoneraTPVConfigTeclas_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPVConfigTeclas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BotoneraTPVConfigTeclas_CabeceraRowChanging(Me, New BotoneraTPVConfigTeclas_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPVConfigTeclas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BotoneraTPVConfigTeclas_CabeceraRowDeleted(Me, New BotoneraTPVConfigTeclas_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPVConfigTeclas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BotoneraTPVConfigTeclas_CabeceraRowDeleting(Me, New BotoneraTPVConfigTeclas_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPVConfigTeclas_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveBotoneraTPVConfigTeclas_CabeceraRow(ByVal row As BotoneraTPVConfigTeclas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BotoneraTPVConfigTeclas_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableBotoneraTPVConfigTeclas_Cabecera As BotoneraTPVConfigTeclas_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBotoneraTPVConfigTeclas_Cabecera = CType(Me.Table,BotoneraTPVConfigTeclas_CabeceraDataTable)
        End Sub

        Public Property CodigoTerminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas_Cabecera.CodigoTerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoTerminal' in table 'BotoneraTPVConfigTeclas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas_Cabecera.CodigoTerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'BotoneraTPVConfigTeclas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Property EsBalanzaPC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPVConfigTeclas_Cabecera.EsBalanzaPCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EsBalanzaPC' in table 'BotoneraTPVConfigTeclas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPVConfigTeclas_Cabecera.EsBalanzaPCColumn) = value
            End Set
        End Property

    End Class

    Public Class BotoneraTPVConfigTeclas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BotoneraTPVConfigTeclas_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BotoneraTPVConfigTeclas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BotoneraTPVConfigTeclas_CabeceraRow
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
