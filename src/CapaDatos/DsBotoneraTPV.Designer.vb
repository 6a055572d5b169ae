Option Strict Off
Option Explicit On

' Typed DataSet DsBotoneraTPV: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsBotoneraTPV
    Inherits Global.System.Data.DataSet

    Private tableBotoneraTPV As BotoneraTPVDataTable

    Private tableBotoneraTPV_Cabecera As BotoneraTPV_CabeceraDataTable

    Private tableBotoneraTPV_TeclasProgramadas_Lineas As BotoneraTPV_TeclasProgramadas_LineasDataTable
    Private tableBotoneraTPV_TeclasProgramadas_Cabecera As BotoneraTPV_TeclasProgramadas_CabeceraDataTable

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
    Public ReadOnly Property BotoneraTPV() As BotoneraTPVDataTable
        Get
            Return Me.tableBotoneraTPV
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BotoneraTPV_Cabecera() As BotoneraTPV_CabeceraDataTable
        Get
            Return Me.tableBotoneraTPV_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BotoneraTPV_TeclasProgramadas_Lineas() As BotoneraTPV_TeclasProgramadas_LineasDataTable
        Get
            Return Me.tableBotoneraTPV_TeclasProgramadas_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BotoneraTPV_TeclasProgramadas_Cabecera() As BotoneraTPV_TeclasProgramadas_CabeceraDataTable
        Get
            Return Me.tableBotoneraTPV_TeclasProgramadas_Cabecera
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
        Dim cln As DsBotoneraTPV = CType(MyBase.Clone,DsBotoneraTPV)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBotoneraTPV = CType(MyBase.Tables("BotoneraTPV"),BotoneraTPVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBotoneraTPV) Is Nothing) Then
                Me.tableBotoneraTPV.InitVars
            End If
        End If
        Me.tableBotoneraTPV_Cabecera = CType(MyBase.Tables("BotoneraTPV_Cabecera"),BotoneraTPV_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBotoneraTPV_Cabecera) Is Nothing) Then
                Me.tableBotoneraTPV_Cabecera.InitVars
            End If
        End If
        Me.tableBotoneraTPV_TeclasProgramadas_Lineas = CType(MyBase.Tables("BotoneraTPV_TeclasProgramadas_Lineas"),BotoneraTPV_TeclasProgramadas_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBotoneraTPV_TeclasProgramadas_Lineas) Is Nothing) Then
                Me.tableBotoneraTPV_TeclasProgramadas_Lineas.InitVars
            End If
        End If
        Me.tableBotoneraTPV_TeclasProgramadas_Cabecera = CType(MyBase.Tables("BotoneraTPV_TeclasProgramadas_Cabecera"),BotoneraTPV_TeclasProgramadas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBotoneraTPV_TeclasProgramadas_Cabecera) Is Nothing) Then
                Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsBotoneraTPV"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsBotoneraTPV.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBotoneraTPV = New BotoneraTPVDataTable()
        MyBase.Tables.Add(Me.tableBotoneraTPV)
        Me.tableBotoneraTPV_Cabecera = New BotoneraTPV_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableBotoneraTPV_Cabecera)
        Me.tableBotoneraTPV_TeclasProgramadas_Lineas = New BotoneraTPV_TeclasProgramadas_LineasDataTable()
        MyBase.Tables.Add(Me.tableBotoneraTPV_TeclasProgramadas_Lineas)
        Me.tableBotoneraTPV_TeclasProgramadas_Cabecera = New BotoneraTPV_TeclasProgramadas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub BotoneraTPVRowChangeEventHandler(ByVal sender As Object, ByVal e As BotoneraTPVRowChangeEvent)

    Public Delegate Sub BotoneraTPV_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As BotoneraTPV_CabeceraRowChangeEvent)

    Public Delegate Sub BotoneraTPV_TeclasProgramadas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As BotoneraTPV_TeclasProgramadas_LineasRowChangeEvent)

    Partial Public Class BotoneraTPVDataTable
        Inherits Global.System.Data.TypedTableBase(Of BotoneraTPVRow)

        Private columnCodigoTerminal As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnPagina As Global.System.Data.DataColumn

        Private columnFila As Global.System.Data.DataColumn

        Private columnColumna As Global.System.Data.DataColumn

        Private columnTamanyoH As Global.System.Data.DataColumn

        Private columnTamanyoW As Global.System.Data.DataColumn

        Private columnFuncion As Global.System.Data.DataColumn

        Private columnColoFiltro As Global.System.Data.DataColumn

        Private columnTexto1 As Global.System.Data.DataColumn

        Private columnTexto2 As Global.System.Data.DataColumn

        Private columnFuncionInterna As Global.System.Data.DataColumn

        Private columnCodTeclaProgramada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BotoneraTPV"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property PaginaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagina
            End Get
        End Property

        Public ReadOnly Property FilaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFila
            End Get
        End Property

        Public ReadOnly Property ColumnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumna
            End Get
        End Property

        Public ReadOnly Property TamanyoHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyoH
            End Get
        End Property

        Public ReadOnly Property TamanyoWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanyoW
            End Get
        End Property

        Public ReadOnly Property FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncion
            End Get
        End Property

        Public ReadOnly Property ColoFiltroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColoFiltro
            End Get
        End Property

        Public ReadOnly Property Texto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto1
            End Get
        End Property

        Public ReadOnly Property Texto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto2
            End Get
        End Property

        Public ReadOnly Property FuncionInternaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncionInterna
            End Get
        End Property

        Public ReadOnly Property CodTeclaProgramadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodTeclaProgramada
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BotoneraTPVRow
            Get
                Return CType(Me.Rows(index),BotoneraTPVRow)
            End Get
        End Property

        Public Event BotoneraTPVRowChanging As BotoneraTPVRowChangeEventHandler

        Public Event BotoneraTPVRowChanged As BotoneraTPVRowChangeEventHandler

        Public Event BotoneraTPVRowDeleting As BotoneraTPVRowChangeEventHandler

        Public Event BotoneraTPVRowDeleted As BotoneraTPVRowChangeEventHandler

        Public Overloads Sub AddBotoneraTPVRow(ByVal row As BotoneraTPVRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBotoneraTPVRow(ByVal CodigoTerminal As Decimal, ByVal Tipo As Integer, ByVal Pagina As Integer, ByVal Fila As Integer, ByVal Columna As Integer, ByVal TamanyoH As Integer, ByVal TamanyoW As Integer, ByVal Funcion As Integer, ByVal ColoFiltro As Integer, ByVal Texto1 As String, ByVal Texto2 As String, ByVal FuncionInterna As String, ByVal CodTeclaProgramada As Decimal) As BotoneraTPVRow
            Dim rowBotoneraTPVRow As BotoneraTPVRow = CType(Me.NewRow,BotoneraTPVRow)
            Dim columnValuesArray() As Object = New Object() {CodigoTerminal, Tipo, Pagina, Fila, Columna, TamanyoH, TamanyoW, Funcion, ColoFiltro, Texto1, Texto2, FuncionInterna, CodTeclaProgramada}
            rowBotoneraTPVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBotoneraTPVRow)
            Return rowBotoneraTPVRow
        End Function

        Public Function FindByCodigoTerminalColumnaFilaPaginaTipo(ByVal CodigoTerminal As Decimal, ByVal Columna As Integer, ByVal Fila As Integer, ByVal Pagina As Integer, ByVal Tipo As Integer) As BotoneraTPVRow
            Return CType(Me.Rows.Find(New Object() {CodigoTerminal, Columna, Fila, Pagina, Tipo}),BotoneraTPVRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BotoneraTPVDataTable = CType(MyBase.Clone,BotoneraTPVDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BotoneraTPVDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigoTerminal = MyBase.Columns("CodigoTerminal")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnPagina = MyBase.Columns("Pagina")
            Me.columnFila = MyBase.Columns("Fila")
            Me.columnColumna = MyBase.Columns("Columna")
            Me.columnTamanyoH = MyBase.Columns("TamanyoH")
            Me.columnTamanyoW = MyBase.Columns("TamanyoW")
            Me.columnFuncion = MyBase.Columns("Funcion")
            Me.columnColoFiltro = MyBase.Columns("ColoFiltro")
            Me.columnTexto1 = MyBase.Columns("Texto1")
            Me.columnTexto2 = MyBase.Columns("Texto2")
            Me.columnFuncionInterna = MyBase.Columns("FuncionInterna")
            Me.columnCodTeclaProgramada = MyBase.Columns("CodTeclaProgramada")
        End Sub

        Private Sub InitClass()
            Me.columnCodigoTerminal = New Global.System.Data.DataColumn("CodigoTerminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTerminal)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnPagina = New Global.System.Data.DataColumn("Pagina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagina)
            Me.columnFila = New Global.System.Data.DataColumn("Fila", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFila)
            Me.columnColumna = New Global.System.Data.DataColumn("Columna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumna)
            Me.columnTamanyoH = New Global.System.Data.DataColumn("TamanyoH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyoH)
            Me.columnTamanyoW = New Global.System.Data.DataColumn("TamanyoW", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanyoW)
            Me.columnFuncion = New Global.System.Data.DataColumn("Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncion)
            Me.columnColoFiltro = New Global.System.Data.DataColumn("ColoFiltro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColoFiltro)
            Me.columnTexto1 = New Global.System.Data.DataColumn("Texto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto1)
            Me.columnTexto2 = New Global.System.Data.DataColumn("Texto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto2)
            Me.columnFuncionInterna = New Global.System.Data.DataColumn("FuncionInterna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncionInterna)
            Me.columnCodTeclaProgramada = New Global.System.Data.DataColumn("CodTeclaProgramada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodTeclaProgramada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigoTerminal, Me.columnColumna, Me.columnFila, Me.columnPagina, Me.columnTipo}, true))
            Me.columnCodigoTerminal.AllowDBNull = false
            Me.columnColumna.AllowDBNull = false
            Me.columnFila.AllowDBNull = false
            Me.columnPagina.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewBotoneraTPVRow() As BotoneraTPVRow
            Return CType(Me.NewRow,BotoneraTPVRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BotoneraTPVRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BotoneraTPVRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BotoneraTPVRowChanged(Me, New BotoneraTPVRowChangeEvent(CType(e.Row,BotoneraTPVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BotoneraTPVRowChanging(Me, New BotoneraTPVRowChangeEvent(CType(e.Row,BotoneraTPVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BotoneraTPVRowDeleted(Me, New BotoneraTPVRowChangeEvent(CType(e.Row,BotoneraTPVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BotoneraTPVRowDeleting(Me, New BotoneraTPVRowChangeEvent(CType(e.Row,BotoneraTPVRow), e.Action))
        End Sub

        Public Sub RemoveBotoneraTPVRow(ByVal row As BotoneraTPVRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BotoneraTPVRow
        Inherits Global.System.Data.DataRow

        Private tableBotoneraTPV As BotoneraTPVDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBotoneraTPV = CType(Me.Table,BotoneraTPVDataTable)
        End Sub

        Public Property CodigoTerminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.CodigoTerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoTerminal' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.CodigoTerminalColumn) = value
            End Set
        End Property

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.TipoColumn) = value
            End Set
        End Property

        Public Property Pagina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.PaginaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagina' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.PaginaColumn) = value
            End Set
        End Property

        Public Property Fila() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.FilaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fila' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.FilaColumn) = value
            End Set
        End Property

        Public Property Columna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.ColumnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Columna' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.ColumnaColumn) = value
            End Set
        End Property

        Public Property TamanyoH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.TamanyoHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TamanyoH' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.TamanyoHColumn) = value
            End Set
        End Property

        Public Property TamanyoW() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.TamanyoWColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TamanyoW' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.TamanyoWColumn) = value
            End Set
        End Property

        Public Property Funcion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.FuncionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funcion' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.FuncionColumn) = value
            End Set
        End Property

        Public Property Texto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.Texto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto1' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.Texto1Column) = value
            End Set
        End Property

        Public Property Texto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.Texto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto2' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.Texto2Column) = value
            End Set
        End Property

        Public Property CodTeclaProgramada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV.CodTeclaProgramadaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodTeclaProgramada' in table 'BotoneraTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV.CodTeclaProgramadaColumn) = value
            End Set
        End Property
    End Class

    Public Class BotoneraTPVRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BotoneraTPVRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BotoneraTPVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BotoneraTPVRow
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

    Partial Public Class BotoneraTPV_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of BotoneraTPV_CabeceraRow)

        Private columnCodigoTerminal As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnRellenarConTeclas As Global.System.Data.DataColumn

        Private columnEsBalanzaPC As Global.System.Data.DataColumn

        Private columnTipoBalanzaPC As Global.System.Data.DataColumn

        Private columnRutaLogo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BotoneraTPV_Cabecera"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property RellenarConTeclasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRellenarConTeclas
            End Get
        End Property

        Public ReadOnly Property EsBalanzaPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsBalanzaPC
            End Get
        End Property

        Public ReadOnly Property TipoBalanzaPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoBalanzaPC
            End Get
        End Property

        Public ReadOnly Property RutaLogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaLogo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BotoneraTPV_CabeceraRow
            Get
                Return CType(Me.Rows(index),BotoneraTPV_CabeceraRow)
            End Get
        End Property

        Public Event BotoneraTPV_CabeceraRowChanging As BotoneraTPV_CabeceraRowChangeEventHandler

        Public Event BotoneraTPV_CabeceraRowChanged As BotoneraTPV_CabeceraRowChangeEventHandler

        Public Event BotoneraTPV_CabeceraRowDeleting As BotoneraTPV_CabeceraRowChangeEventHandler

        Public Event BotoneraTPV_CabeceraRowDeleted As BotoneraTPV_CabeceraRowChangeEventHandler

        Public Overloads Sub AddBotoneraTPV_CabeceraRow(ByVal row As BotoneraTPV_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBotoneraTPV_CabeceraRow(ByVal CodigoTerminal As Decimal, ByVal Tipo As Integer, ByVal RellenarConTeclas As Boolean, ByVal EsBalanzaPC As Boolean, ByVal TipoBalanzaPC As Decimal, ByVal RutaLogo As String) As BotoneraTPV_CabeceraRow
            Dim rowBotoneraTPV_CabeceraRow As BotoneraTPV_CabeceraRow = CType(Me.NewRow,BotoneraTPV_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {CodigoTerminal, Tipo, RellenarConTeclas, EsBalanzaPC, TipoBalanzaPC, RutaLogo}
            rowBotoneraTPV_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBotoneraTPV_CabeceraRow)
            Return rowBotoneraTPV_CabeceraRow
        End Function

        Public Function FindByCodigoTerminalTipo(ByVal CodigoTerminal As Decimal, ByVal Tipo As Integer) As BotoneraTPV_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {CodigoTerminal, Tipo}),BotoneraTPV_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BotoneraTPV_CabeceraDataTable = CType(MyBase.Clone,BotoneraTPV_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BotoneraTPV_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigoTerminal = MyBase.Columns("CodigoTerminal")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnRellenarConTeclas = MyBase.Columns("RellenarConTeclas")
            Me.columnEsBalanzaPC = MyBase.Columns("EsBalanzaPC")
            Me.columnTipoBalanzaPC = MyBase.Columns("TipoBalanzaPC")
            Me.columnRutaLogo = MyBase.Columns("RutaLogo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigoTerminal = New Global.System.Data.DataColumn("CodigoTerminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTerminal)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnRellenarConTeclas = New Global.System.Data.DataColumn("RellenarConTeclas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRellenarConTeclas)
            Me.columnEsBalanzaPC = New Global.System.Data.DataColumn("EsBalanzaPC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsBalanzaPC)
            Me.columnTipoBalanzaPC = New Global.System.Data.DataColumn("TipoBalanzaPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoBalanzaPC)
            Me.columnRutaLogo = New Global.System.Data.DataColumn("RutaLogo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaLogo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigoTerminal, Me.columnTipo}, true))
            Me.columnCodigoTerminal.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewBotoneraTPV_CabeceraRow() As BotoneraTPV_CabeceraRow
            Return CType(Me.NewRow,BotoneraTPV_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BotoneraTPV_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BotoneraTPV_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BotoneraTPV_CabeceraRowChanged(Me, New BotoneraTPV_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPV_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BotoneraTPV_CabeceraRowChanging(Me, New BotoneraTPV_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPV_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BotoneraTPV_CabeceraRowDeleted(Me, New BotoneraTPV_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPV_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BotoneraTPV_CabeceraRowDeleting(Me, New BotoneraTPV_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPV_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveBotoneraTPV_CabeceraRow(ByVal row As BotoneraTPV_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BotoneraTPV_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableBotoneraTPV_Cabecera As BotoneraTPV_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBotoneraTPV_Cabecera = CType(Me.Table,BotoneraTPV_CabeceraDataTable)
        End Sub

        Public Property CodigoTerminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_Cabecera.CodigoTerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoTerminal' in table 'BotoneraTPV_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_Cabecera.CodigoTerminalColumn) = value
            End Set
        End Property

        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_Cabecera.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'BotoneraTPV_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_Cabecera.TipoColumn) = value
            End Set
        End Property

        Public Property TipoBalanzaPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_Cabecera.TipoBalanzaPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoBalanzaPC' in table 'BotoneraTPV_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_Cabecera.TipoBalanzaPCColumn) = value
            End Set
        End Property

        Public Property RutaLogo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_Cabecera.RutaLogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaLogo' in table 'BotoneraTPV_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_Cabecera.RutaLogoColumn) = value
            End Set
        End Property
    End Class

    Public Class BotoneraTPV_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BotoneraTPV_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BotoneraTPV_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BotoneraTPV_CabeceraRow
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

    Partial Public Class BotoneraTPV_TeclasProgramadas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of BotoneraTPV_TeclasProgramadas_LineasRow)

        Private columnCodigoTeclaProgramada As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnFuncion As Global.System.Data.DataColumn

        Private columnFuncionEsp As Global.System.Data.DataColumn

        Private columnCadenaEntrada As Global.System.Data.DataColumn

        Private columnLeerCalculadora As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BotoneraTPV_TeclasProgramadas_Lineas"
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

        Public ReadOnly Property CodigoTeclaProgramadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoTeclaProgramada
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property FuncionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncion
            End Get
        End Property

        Public ReadOnly Property FuncionEspColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuncionEsp
            End Get
        End Property

        Public ReadOnly Property CadenaEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaEntrada
            End Get
        End Property

        Public ReadOnly Property LeerCalculadoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeerCalculadora
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BotoneraTPV_TeclasProgramadas_LineasRow
            Get
                Return CType(Me.Rows(index),BotoneraTPV_TeclasProgramadas_LineasRow)
            End Get
        End Property

        Public Event BotoneraTPV_TeclasProgramadas_LineasRowChanging As BotoneraTPV_TeclasProgramadas_LineasRowChangeEventHandler

        Public Event BotoneraTPV_TeclasProgramadas_LineasRowChanged As BotoneraTPV_TeclasProgramadas_LineasRowChangeEventHandler

        Public Event BotoneraTPV_TeclasProgramadas_LineasRowDeleting As BotoneraTPV_TeclasProgramadas_LineasRowChangeEventHandler

        Public Event BotoneraTPV_TeclasProgramadas_LineasRowDeleted As BotoneraTPV_TeclasProgramadas_LineasRowChangeEventHandler

        Public Overloads Sub AddBotoneraTPV_TeclasProgramadas_LineasRow(ByVal row As BotoneraTPV_TeclasProgramadas_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBotoneraTPV_TeclasProgramadas_LineasRow(ByVal CodigoTeclaProgramada As Decimal, ByVal Linea As Decimal, ByVal Funcion As Integer, ByVal FuncionEsp As Integer, ByVal CadenaEntrada As String, ByVal LeerCalculadora As Boolean) As BotoneraTPV_TeclasProgramadas_LineasRow
            Dim rowBotoneraTPV_TeclasProgramadas_LineasRow As BotoneraTPV_TeclasProgramadas_LineasRow = CType(Me.NewRow,BotoneraTPV_TeclasProgramadas_LineasRow)
            Dim columnValuesArray() As Object = New Object() {CodigoTeclaProgramada, Linea, Funcion, FuncionEsp, CadenaEntrada, LeerCalculadora}
            rowBotoneraTPV_TeclasProgramadas_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBotoneraTPV_TeclasProgramadas_LineasRow)
            Return rowBotoneraTPV_TeclasProgramadas_LineasRow
        End Function

        Public Function FindByCodigoTeclaProgramadaLinea(ByVal CodigoTeclaProgramada As Decimal, ByVal Linea As Decimal) As BotoneraTPV_TeclasProgramadas_LineasRow
            Return CType(Me.Rows.Find(New Object() {CodigoTeclaProgramada, Linea}),BotoneraTPV_TeclasProgramadas_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BotoneraTPV_TeclasProgramadas_LineasDataTable = CType(MyBase.Clone,BotoneraTPV_TeclasProgramadas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BotoneraTPV_TeclasProgramadas_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigoTeclaProgramada = MyBase.Columns("CodigoTeclaProgramada")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFuncion = MyBase.Columns("Funcion")
            Me.columnFuncionEsp = MyBase.Columns("FuncionEsp")
            Me.columnCadenaEntrada = MyBase.Columns("CadenaEntrada")
            Me.columnLeerCalculadora = MyBase.Columns("LeerCalculadora")
        End Sub

        Private Sub InitClass()
            Me.columnCodigoTeclaProgramada = New Global.System.Data.DataColumn("CodigoTeclaProgramada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoTeclaProgramada)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFuncion = New Global.System.Data.DataColumn("Funcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncion)
            Me.columnFuncionEsp = New Global.System.Data.DataColumn("FuncionEsp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuncionEsp)
            Me.columnCadenaEntrada = New Global.System.Data.DataColumn("CadenaEntrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaEntrada)
            Me.columnLeerCalculadora = New Global.System.Data.DataColumn("LeerCalculadora", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeerCalculadora)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigoTeclaProgramada, Me.columnLinea}, true))
            Me.columnCodigoTeclaProgramada.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewBotoneraTPV_TeclasProgramadas_LineasRow() As BotoneraTPV_TeclasProgramadas_LineasRow
            Return CType(Me.NewRow,BotoneraTPV_TeclasProgramadas_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BotoneraTPV_TeclasProgramadas_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BotoneraTPV_TeclasProgramadas_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BotoneraTPV_TeclasProgramadas_LineasRowChanged(Me, New BotoneraTPV_TeclasProgramadas_LineasRowChangeEvent(CType(e.Row,BotoneraTPV_TeclasProgramadas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BotoneraTPV_TeclasProgramadas_LineasRowChanging(Me, New BotoneraTPV_TeclasProgramadas_LineasRowChangeEvent(CType(e.Row,BotoneraTPV_TeclasProgramadas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BotoneraTPV_TeclasProgramadas_LineasRowDeleted(Me, New BotoneraTPV_TeclasProgramadas_LineasRowChangeEvent(CType(e.Row,BotoneraTPV_TeclasProgramadas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BotoneraTPV_TeclasProgramadas_LineasRowDeleting(Me, New BotoneraTPV_TeclasProgramadas_LineasRowChangeEvent(CType(e.Row,BotoneraTPV_TeclasProgramadas_LineasRow), e.Action))
        End Sub

        Public Sub RemoveBotoneraTPV_TeclasProgramadas_LineasRow(ByVal row As BotoneraTPV_TeclasProgramadas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BotoneraTPV_TeclasProgramadas_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableBotoneraTPV_TeclasProgramadas_Lineas As BotoneraTPV_TeclasProgramadas_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBotoneraTPV_TeclasProgramadas_Lineas = CType(Me.Table,BotoneraTPV_TeclasProgramadas_LineasDataTable)
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_TeclasProgramadas_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'BotoneraTPV_TeclasProgramadas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_TeclasProgramadas_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Funcion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_TeclasProgramadas_Lineas.FuncionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Funcion' in table 'BotoneraTPV_TeclasProgramadas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_TeclasProgramadas_Lineas.FuncionColumn) = value
            End Set
        End Property
    End Class

    Public Class BotoneraTPV_TeclasProgramadas_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BotoneraTPV_TeclasProgramadas_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BotoneraTPV_TeclasProgramadas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BotoneraTPV_TeclasProgramadas_LineasRow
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
    Public Delegate Sub BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEvent)

    Partial Public Class BotoneraTPV_TeclasProgramadas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of BotoneraTPV_TeclasProgramadas_CabeceraRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnTexto1 As Global.System.Data.DataColumn
        Private columnTexto2 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BotoneraTPV_TeclasProgramadas_Cabecera"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Texto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto1
            End Get
        End Property

        Public ReadOnly Property Texto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto2
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BotoneraTPV_TeclasProgramadas_CabeceraRow
            Get
                Return CType(Me.Rows(index),BotoneraTPV_TeclasProgramadas_CabeceraRow)
            End Get
        End Property

        Public Event BotoneraTPV_TeclasProgramadas_CabeceraRowChanging As BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEventHandler

        Public Event BotoneraTPV_TeclasProgramadas_CabeceraRowChanged As BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEventHandler

        Public Event BotoneraTPV_TeclasProgramadas_CabeceraRowDeleting As BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEventHandler

        Public Event BotoneraTPV_TeclasProgramadas_CabeceraRowDeleted As BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEventHandler

        Public Overloads Sub AddBotoneraTPV_TeclasProgramadas_CabeceraRow(ByVal row As BotoneraTPV_TeclasProgramadas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBotoneraTPV_TeclasProgramadas_CabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Texto1 As String, ByVal Texto2 As String) As BotoneraTPV_TeclasProgramadas_CabeceraRow
            Dim rowBotoneraTPV_TeclasProgramadas_CabeceraRow As BotoneraTPV_TeclasProgramadas_CabeceraRow = CType(Me.NewRow,BotoneraTPV_TeclasProgramadas_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Texto1, Texto2}
            rowBotoneraTPV_TeclasProgramadas_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBotoneraTPV_TeclasProgramadas_CabeceraRow)
            Return rowBotoneraTPV_TeclasProgramadas_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As BotoneraTPV_TeclasProgramadas_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),BotoneraTPV_TeclasProgramadas_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BotoneraTPV_TeclasProgramadas_CabeceraDataTable = CType(MyBase.Clone,BotoneraTPV_TeclasProgramadas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BotoneraTPV_TeclasProgramadas_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTexto1 = MyBase.Columns("Texto1")
            Me.columnTexto2 = MyBase.Columns("Texto2")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTexto1 = New Global.System.Data.DataColumn("Texto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto1)
            Me.columnTexto2 = New Global.System.Data.DataColumn("Texto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewBotoneraTPV_TeclasProgramadas_CabeceraRow() As BotoneraTPV_TeclasProgramadas_CabeceraRow
            Return CType(Me.NewRow,BotoneraTPV_TeclasProgramadas_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BotoneraTPV_TeclasProgramadas_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BotoneraTPV_TeclasProgramadas_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BotoneraTPV_TeclasProgramadas_CabeceraRowChanged(Me, New BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPV_TeclasProgramadas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BotoneraTPV_TeclasProgramadas_CabeceraRowChanging(Me, New BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPV_TeclasProgramadas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BotoneraTPV_TeclasProgramadas_CabeceraRowDeleted(Me, New BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPV_TeclasProgramadas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BotoneraTPV_TeclasProgramadas_CabeceraRowDeleting(Me, New BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEvent(CType(e.Row,BotoneraTPV_TeclasProgramadas_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveBotoneraTPV_TeclasProgramadas_CabeceraRow(ByVal row As BotoneraTPV_TeclasProgramadas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BotoneraTPV_TeclasProgramadas_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tableBotoneraTPV_TeclasProgramadas_Cabecera As BotoneraTPV_TeclasProgramadas_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBotoneraTPV_TeclasProgramadas_Cabecera = CType(Me.Table,BotoneraTPV_TeclasProgramadas_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'BotoneraTPV_TeclasProgramadas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'BotoneraTPV_TeclasProgramadas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Texto1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.Texto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto1' in table 'BotoneraTPV_TeclasProgramadas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.Texto1Column) = value
            End Set
        End Property

        Public Function IsTexto1Null() As Boolean
            Return Me.IsNull(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.Texto1Column)
        End Function

        Public Sub SetTexto1Null()
            Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.Texto1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Texto2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.Texto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto2' in table 'BotoneraTPV_TeclasProgramadas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.Texto2Column) = value
            End Set
        End Property

        Public Function IsTexto2Null() As Boolean
            Return Me.IsNull(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.Texto2Column)
        End Function

        Public Sub SetTexto2Null()
            Me(Me.tableBotoneraTPV_TeclasProgramadas_Cabecera.Texto2Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class BotoneraTPV_TeclasProgramadas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As BotoneraTPV_TeclasProgramadas_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BotoneraTPV_TeclasProgramadas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BotoneraTPV_TeclasProgramadas_CabeceraRow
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
