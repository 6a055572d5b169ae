Option Strict Off
Option Explicit On

' Typed DataSet DsConfigPGC: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigPGC
    Inherits Global.System.Data.DataSet

    Private tableConfig_PGC As Config_PGCDataTable

    Private tableConfig_PGC_FormasPago As Config_PGC_FormasPagoDataTable

    Private tableControl_PGC As Control_PGCDataTable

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
    Public ReadOnly Property Config_PGC() As Config_PGCDataTable
        Get
            Return Me.tableConfig_PGC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_PGC_FormasPago() As Config_PGC_FormasPagoDataTable
        Get
            Return Me.tableConfig_PGC_FormasPago
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Control_PGC() As Control_PGCDataTable
        Get
            Return Me.tableControl_PGC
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
        Dim cln As DsConfigPGC = CType(MyBase.Clone,DsConfigPGC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_PGC = CType(MyBase.Tables("Config_PGC"),Config_PGCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PGC) Is Nothing) Then
                Me.tableConfig_PGC.InitVars
            End If
        End If
        Me.tableConfig_PGC_FormasPago = CType(MyBase.Tables("Config_PGC_FormasPago"),Config_PGC_FormasPagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PGC_FormasPago) Is Nothing) Then
                Me.tableConfig_PGC_FormasPago.InitVars
            End If
        End If
        Me.tableControl_PGC = CType(MyBase.Tables("Control_PGC"),Control_PGCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableControl_PGC) Is Nothing) Then
                Me.tableControl_PGC.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigPGC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigPGC.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_PGC = New Config_PGCDataTable()
        MyBase.Tables.Add(Me.tableConfig_PGC)
        Me.tableConfig_PGC_FormasPago = New Config_PGC_FormasPagoDataTable()
        MyBase.Tables.Add(Me.tableConfig_PGC_FormasPago)
        Me.tableControl_PGC = New Control_PGCDataTable()
        MyBase.Tables.Add(Me.tableControl_PGC)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_PGCRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PGCRowChangeEvent)

    Public Delegate Sub Config_PGC_FormasPagoRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PGC_FormasPagoRowChangeEvent)

    Public Delegate Sub Control_PGCRowChangeEventHandler(ByVal sender As Object, ByVal e As Control_PGCRowChangeEvent)

    Partial Public Class Config_PGCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PGCRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnCod_Departamento As Global.System.Data.DataColumn

        Private columnProyecto As Global.System.Data.DataColumn

        Private columnCodigoEmpresa As Global.System.Data.DataColumn

        Private columnCodigoCanal As Global.System.Data.DataColumn

        Private columnIdDelegacion As Global.System.Data.DataColumn

        Private columnCodigoProyecto As Global.System.Data.DataColumn

        Private columnCodigoDepartamento As Global.System.Data.DataColumn

        Private columnCodigoSeccion As Global.System.Data.DataColumn

        Private columnFechaCobro_ComoFechaFra As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PGC"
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

        Public ReadOnly Property Cod_DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Departamento
            End Get
        End Property

        Public ReadOnly Property ProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProyecto
            End Get
        End Property

        Public ReadOnly Property CodigoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoEmpresa
            End Get
        End Property

        Public ReadOnly Property CodigoCanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCanal
            End Get
        End Property

        Public ReadOnly Property IdDelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdDelegacion
            End Get
        End Property

        Public ReadOnly Property CodigoProyectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoProyecto
            End Get
        End Property

        Public ReadOnly Property CodigoDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoDepartamento
            End Get
        End Property

        Public ReadOnly Property CodigoSeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoSeccion
            End Get
        End Property

        Public ReadOnly Property FechaCobro_ComoFechaFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCobro_ComoFechaFra
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PGCRow
            Get
                Return CType(Me.Rows(index),Config_PGCRow)
            End Get
        End Property

        Public Event Config_PGCRowChanging As Config_PGCRowChangeEventHandler

        Public Event Config_PGCRowChanged As Config_PGCRowChangeEventHandler

        Public Event Config_PGCRowDeleting As Config_PGCRowChangeEventHandler

        Public Event Config_PGCRowDeleted As Config_PGCRowChangeEventHandler

        Public Overloads Sub AddConfig_PGCRow(ByVal row As Config_PGCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PGCRow(ByVal Terminal As Decimal, ByVal Cod_Departamento As String, ByVal Proyecto As String, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String, ByVal FechaCobro_ComoFechaFra As Boolean) As Config_PGCRow
            Dim rowConfig_PGCRow As Config_PGCRow = CType(Me.NewRow,Config_PGCRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Cod_Departamento, Proyecto, CodigoEmpresa, CodigoCanal, IdDelegacion, CodigoProyecto, CodigoDepartamento, CodigoSeccion, FechaCobro_ComoFechaFra}
            rowConfig_PGCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PGCRow)
            Return rowConfig_PGCRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_PGCRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_PGCRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PGCDataTable = CType(MyBase.Clone,Config_PGCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PGCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCod_Departamento = MyBase.Columns("Cod_Departamento")
            Me.columnProyecto = MyBase.Columns("Proyecto")
            Me.columnCodigoEmpresa = MyBase.Columns("CodigoEmpresa")
            Me.columnCodigoCanal = MyBase.Columns("CodigoCanal")
            Me.columnIdDelegacion = MyBase.Columns("IdDelegacion")
            Me.columnCodigoProyecto = MyBase.Columns("CodigoProyecto")
            Me.columnCodigoDepartamento = MyBase.Columns("CodigoDepartamento")
            Me.columnCodigoSeccion = MyBase.Columns("CodigoSeccion")
            Me.columnFechaCobro_ComoFechaFra = MyBase.Columns("FechaCobro_ComoFechaFra")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCod_Departamento = New Global.System.Data.DataColumn("Cod_Departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Departamento)
            Me.columnProyecto = New Global.System.Data.DataColumn("Proyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProyecto)
            Me.columnCodigoEmpresa = New Global.System.Data.DataColumn("CodigoEmpresa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoEmpresa)
            Me.columnCodigoCanal = New Global.System.Data.DataColumn("CodigoCanal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCanal)
            Me.columnIdDelegacion = New Global.System.Data.DataColumn("IdDelegacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdDelegacion)
            Me.columnCodigoProyecto = New Global.System.Data.DataColumn("CodigoProyecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoProyecto)
            Me.columnCodigoDepartamento = New Global.System.Data.DataColumn("CodigoDepartamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoDepartamento)
            Me.columnCodigoSeccion = New Global.System.Data.DataColumn("CodigoSeccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoSeccion)
            Me.columnFechaCobro_ComoFechaFra = New Global.System.Data.DataColumn("FechaCobro_ComoFechaFra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCobro_ComoFechaFra)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_PGCRow() As Config_PGCRow
            Return CType(Me.NewRow,Config_PGCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PGCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PGCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PGCRowChanged(Me, New Config_PGCRowChangeEvent(CType(e.Row,Config_PGCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PGCRowChanging(Me, New Config_PGCRowChangeEvent(CType(e.Row,Config_PGCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PGCRowDeleted(Me, New Config_PGCRowChangeEvent(CType(e.Row,Config_PGCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PGCRowDeleting(Me, New Config_PGCRowChangeEvent(CType(e.Row,Config_PGCRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PGCRow(ByVal row As Config_PGCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PGCRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PGC As Config_PGCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PGC = CType(Me.Table,Config_PGCDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.TerminalColumn) = value
            End Set
        End Property

        Public Property Cod_Departamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.Cod_DepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Departamento' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.Cod_DepartamentoColumn) = value
            End Set
        End Property

        Public Property Proyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.ProyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proyecto' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.ProyectoColumn) = value
            End Set
        End Property

        Public Property CodigoEmpresa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.CodigoEmpresaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoEmpresa' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.CodigoEmpresaColumn) = value
            End Set
        End Property

        Public Property CodigoCanal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.CodigoCanalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCanal' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.CodigoCanalColumn) = value
            End Set
        End Property

        Public Property IdDelegacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.IdDelegacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdDelegacion' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.IdDelegacionColumn) = value
            End Set
        End Property

        Public Property CodigoProyecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.CodigoProyectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoProyecto' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.CodigoProyectoColumn) = value
            End Set
        End Property

        Public Property CodigoDepartamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.CodigoDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoDepartamento' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.CodigoDepartamentoColumn) = value
            End Set
        End Property

        Public Property CodigoSeccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.CodigoSeccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoSeccion' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.CodigoSeccionColumn) = value
            End Set
        End Property

        Public Property FechaCobro_ComoFechaFra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC.FechaCobro_ComoFechaFraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaCobro_ComoFechaFra' in table 'Config_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC.FechaCobro_ComoFechaFraColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PGC.TerminalColumn)
        End Function
    End Class

    Public Class Config_PGCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PGCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PGCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PGCRow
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

    Partial Public Class Config_PGC_FormasPagoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PGC_FormasPagoRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnCuenta_PGC As Global.System.Data.DataColumn

        Private columnDto_Comision_Bancaria As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Comision As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PGC_FormasPago"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC
            End Get
        End Property

        Public ReadOnly Property Dto_Comision_BancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Comision_Bancaria
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Comision
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PGC_FormasPagoRow
            Get
                Return CType(Me.Rows(index),Config_PGC_FormasPagoRow)
            End Get
        End Property

        Public Event Config_PGC_FormasPagoRowChanging As Config_PGC_FormasPagoRowChangeEventHandler

        Public Event Config_PGC_FormasPagoRowChanged As Config_PGC_FormasPagoRowChangeEventHandler

        Public Event Config_PGC_FormasPagoRowDeleting As Config_PGC_FormasPagoRowChangeEventHandler

        Public Event Config_PGC_FormasPagoRowDeleted As Config_PGC_FormasPagoRowChangeEventHandler

        Public Overloads Sub AddConfig_PGC_FormasPagoRow(ByVal row As Config_PGC_FormasPagoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PGC_FormasPagoRow(ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Forma_Pago As Decimal, ByVal Cuenta_PGC As String, ByVal Dto_Comision_Bancaria As Decimal, ByVal Cuenta_PGC_Comision As String) As Config_PGC_FormasPagoRow
            Dim rowConfig_PGC_FormasPagoRow As Config_PGC_FormasPagoRow = CType(Me.NewRow,Config_PGC_FormasPagoRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Linea, Forma_Pago, Cuenta_PGC, Dto_Comision_Bancaria, Cuenta_PGC_Comision}
            rowConfig_PGC_FormasPagoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PGC_FormasPagoRow)
            Return rowConfig_PGC_FormasPagoRow
        End Function

        Public Function FindByLineaTerminal(ByVal Linea As Decimal, ByVal Terminal As Decimal) As Config_PGC_FormasPagoRow
            Return CType(Me.Rows.Find(New Object() {Linea, Terminal}),Config_PGC_FormasPagoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PGC_FormasPagoDataTable = CType(MyBase.Clone,Config_PGC_FormasPagoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PGC_FormasPagoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnCuenta_PGC = MyBase.Columns("Cuenta_PGC")
            Me.columnDto_Comision_Bancaria = MyBase.Columns("Dto_Comision_Bancaria")
            Me.columnCuenta_PGC_Comision = MyBase.Columns("Cuenta_PGC_Comision")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnCuenta_PGC = New Global.System.Data.DataColumn("Cuenta_PGC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC)
            Me.columnDto_Comision_Bancaria = New Global.System.Data.DataColumn("Dto_Comision_Bancaria", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Comision_Bancaria)
            Me.columnCuenta_PGC_Comision = New Global.System.Data.DataColumn("Cuenta_PGC_Comision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Comision)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnTerminal}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_PGC_FormasPagoRow() As Config_PGC_FormasPagoRow
            Return CType(Me.NewRow,Config_PGC_FormasPagoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PGC_FormasPagoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PGC_FormasPagoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PGC_FormasPagoRowChanged(Me, New Config_PGC_FormasPagoRowChangeEvent(CType(e.Row,Config_PGC_FormasPagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PGC_FormasPagoRowChanging(Me, New Config_PGC_FormasPagoRowChangeEvent(CType(e.Row,Config_PGC_FormasPagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PGC_FormasPagoRowDeleted(Me, New Config_PGC_FormasPagoRowChangeEvent(CType(e.Row,Config_PGC_FormasPagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PGC_FormasPagoRowDeleting(Me, New Config_PGC_FormasPagoRowChangeEvent(CType(e.Row,Config_PGC_FormasPagoRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PGC_FormasPagoRow(ByVal row As Config_PGC_FormasPagoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PGC_FormasPagoRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PGC_FormasPago As Config_PGC_FormasPagoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PGC_FormasPago = CType(Me.Table,Config_PGC_FormasPagoDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_FormasPago.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_PGC_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_FormasPago.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_FormasPago.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_PGC_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_FormasPago.LineaColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_FormasPago.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'Config_PGC_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_FormasPago.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_FormasPago.Cuenta_PGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC' in table 'Config_PGC_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_FormasPago.Cuenta_PGCColumn) = value
            End Set
        End Property

        Public Property Dto_Comision_Bancaria() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_FormasPago.Dto_Comision_BancariaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Comision_Bancaria' in table 'Config_PGC_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_FormasPago.Dto_Comision_BancariaColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC_Comision() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PGC_FormasPago.Cuenta_PGC_ComisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC_Comision' in table 'Config_PGC_FormasPago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PGC_FormasPago.Cuenta_PGC_ComisionColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PGC_FormasPago.TerminalColumn)
        End Function

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PGC_FormasPago.Forma_PagoColumn)
        End Function
    End Class

    Public Class Config_PGC_FormasPagoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PGC_FormasPagoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PGC_FormasPagoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PGC_FormasPagoRow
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

    Partial Public Class Control_PGCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Control_PGCRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnTic_Barra As Global.System.Data.DataColumn

        Private columnTic_Mesa As Global.System.Data.DataColumn

        Private columnFac_Mesa As Global.System.Data.DataColumn

        Private columnFac_Alb As Global.System.Data.DataColumn

        Private columnFac_Rec As Global.System.Data.DataColumn

        Private columnRemesas_Hos As Global.System.Data.DataColumn

        Private columnCaja As Global.System.Data.DataColumn

        Private columnFac_Gestion As Global.System.Data.DataColumn

        Private columnCobros_Gestion As Global.System.Data.DataColumn

        Private columnFac_Compras As Global.System.Data.DataColumn

        Private columnPagos_Compras As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Control_PGC"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Tic_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTic_Barra
            End Get
        End Property

        Public ReadOnly Property Tic_MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTic_Mesa
            End Get
        End Property

        Public ReadOnly Property Fac_MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFac_Mesa
            End Get
        End Property

        Public ReadOnly Property Fac_AlbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFac_Alb
            End Get
        End Property

        Public ReadOnly Property Fac_RecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFac_Rec
            End Get
        End Property

        Public ReadOnly Property Remesas_HosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemesas_Hos
            End Get
        End Property

        Public ReadOnly Property CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaja
            End Get
        End Property

        Public ReadOnly Property Fac_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFac_Gestion
            End Get
        End Property

        Public ReadOnly Property Cobros_GestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobros_Gestion
            End Get
        End Property

        Public ReadOnly Property Fac_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFac_Compras
            End Get
        End Property

        Public ReadOnly Property Pagos_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagos_Compras
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Control_PGCRow
            Get
                Return CType(Me.Rows(index),Control_PGCRow)
            End Get
        End Property

        Public Event Control_PGCRowChanging As Control_PGCRowChangeEventHandler

        Public Event Control_PGCRowChanged As Control_PGCRowChangeEventHandler

        Public Event Control_PGCRowDeleting As Control_PGCRowChangeEventHandler

        Public Event Control_PGCRowDeleted As Control_PGCRowChangeEventHandler

        Public Overloads Sub AddControl_PGCRow(ByVal row As Control_PGCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddControl_PGCRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Serie As String, ByVal Tic_Barra As Boolean, ByVal Tic_Mesa As Boolean, ByVal Fac_Mesa As Boolean, ByVal Fac_Alb As Boolean, ByVal Fac_Rec As Boolean, ByVal Remesas_Hos As Boolean, ByVal Caja As Boolean, ByVal Fac_Gestion As Boolean, ByVal Cobros_Gestion As Boolean, ByVal Fac_Compras As Boolean, ByVal Pagos_Compras As Boolean) As Control_PGCRow
            Dim rowControl_PGCRow As Control_PGCRow = CType(Me.NewRow,Control_PGCRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Serie, Tic_Barra, Tic_Mesa, Fac_Mesa, Fac_Alb, Fac_Rec, Remesas_Hos, Caja, Fac_Gestion, Cobros_Gestion, Fac_Compras, Pagos_Compras}
            rowControl_PGCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowControl_PGCRow)
            Return rowControl_PGCRow
        End Function

        Public Function FindByFechaSerieTerminal(ByVal Fecha As Date, ByVal Serie As String, ByVal Terminal As Decimal) As Control_PGCRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Serie, Terminal}),Control_PGCRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Control_PGCDataTable = CType(MyBase.Clone,Control_PGCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Control_PGCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnTic_Barra = MyBase.Columns("Tic_Barra")
            Me.columnTic_Mesa = MyBase.Columns("Tic_Mesa")
            Me.columnFac_Mesa = MyBase.Columns("Fac_Mesa")
            Me.columnFac_Alb = MyBase.Columns("Fac_Alb")
            Me.columnFac_Rec = MyBase.Columns("Fac_Rec")
            Me.columnRemesas_Hos = MyBase.Columns("Remesas_Hos")
            Me.columnCaja = MyBase.Columns("Caja")
            Me.columnFac_Gestion = MyBase.Columns("Fac_Gestion")
            Me.columnCobros_Gestion = MyBase.Columns("Cobros_Gestion")
            Me.columnFac_Compras = MyBase.Columns("Fac_Compras")
            Me.columnPagos_Compras = MyBase.Columns("Pagos_Compras")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnTic_Barra = New Global.System.Data.DataColumn("Tic_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTic_Barra)
            Me.columnTic_Mesa = New Global.System.Data.DataColumn("Tic_Mesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTic_Mesa)
            Me.columnFac_Mesa = New Global.System.Data.DataColumn("Fac_Mesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFac_Mesa)
            Me.columnFac_Alb = New Global.System.Data.DataColumn("Fac_Alb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFac_Alb)
            Me.columnFac_Rec = New Global.System.Data.DataColumn("Fac_Rec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFac_Rec)
            Me.columnRemesas_Hos = New Global.System.Data.DataColumn("Remesas_Hos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemesas_Hos)
            Me.columnCaja = New Global.System.Data.DataColumn("Caja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaja)
            Me.columnFac_Gestion = New Global.System.Data.DataColumn("Fac_Gestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFac_Gestion)
            Me.columnCobros_Gestion = New Global.System.Data.DataColumn("Cobros_Gestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobros_Gestion)
            Me.columnFac_Compras = New Global.System.Data.DataColumn("Fac_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFac_Compras)
            Me.columnPagos_Compras = New Global.System.Data.DataColumn("Pagos_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagos_Compras)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnSerie, Me.columnTerminal}, true))
            Me.columnFecha.AllowDBNull = false
            Me.columnSerie.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewControl_PGCRow() As Control_PGCRow
            Return CType(Me.NewRow,Control_PGCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Control_PGCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Control_PGCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Control_PGCRowChanged(Me, New Control_PGCRowChangeEvent(CType(e.Row,Control_PGCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Control_PGCRowChanging(Me, New Control_PGCRowChangeEvent(CType(e.Row,Control_PGCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Control_PGCRowDeleted(Me, New Control_PGCRowChangeEvent(CType(e.Row,Control_PGCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Control_PGCRowDeleting(Me, New Control_PGCRowChangeEvent(CType(e.Row,Control_PGCRow), e.Action))
        End Sub

        Public Sub RemoveControl_PGCRow(ByVal row As Control_PGCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Control_PGCRow
        Inherits Global.System.Data.DataRow

        Private tableControl_PGC As Control_PGCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableControl_PGC = CType(Me.Table,Control_PGCDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_PGC.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Control_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_PGC.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableControl_PGC.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Control_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_PGC.FechaColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_PGC.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'Control_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_PGC.SerieColumn) = value
            End Set
        End Property

        Public Property Caja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableControl_PGC.CajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caja' in table 'Control_PGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_PGC.CajaColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableControl_PGC.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableControl_PGC.FechaColumn)
        End Function
    End Class

    Public Class Control_PGCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Control_PGCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Control_PGCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Control_PGCRow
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
