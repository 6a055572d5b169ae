Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_CierresAutomaticos, written in the designer's own shape;
' its tables and columns are those FormsBasicos's AutomaticClosureConfigForm bind and read.

Partial Public Class DsConfig_CierresAutomaticos
    Inherits Global.System.Data.DataSet

    Private tableConfig_CierresAutomaticos As Config_CierresAutomaticosDataTable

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
    Public ReadOnly Property Config_CierresAutomaticos() As Config_CierresAutomaticosDataTable
        Get
            Return Me.tableConfig_CierresAutomaticos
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
        Dim cln As DsConfig_CierresAutomaticos = CType(MyBase.Clone,DsConfig_CierresAutomaticos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_CierresAutomaticos = CType(MyBase.Tables("Config_CierresAutomaticos"),Config_CierresAutomaticosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_CierresAutomaticos) Is Nothing) Then
                Me.tableConfig_CierresAutomaticos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_CierresAutomaticos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_CierresAutomaticos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_CierresAutomaticos = New Config_CierresAutomaticosDataTable()
        MyBase.Tables.Add(Me.tableConfig_CierresAutomaticos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_CierresAutomaticosRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_CierresAutomaticosRowChangeEvent)

    Partial Public Class Config_CierresAutomaticosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_CierresAutomaticosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTipo_Cierre As Global.System.Data.DataColumn

        Private columnHoraActivacionProceso As Global.System.Data.DataColumn

        Private columnTerminal_QueEfectuaElCierre As Global.System.Data.DataColumn

        Private columnEmpleado_Cierre As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_CierresAutomaticos"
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

        Public ReadOnly Property Tipo_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Cierre
            End Get
        End Property

        Public ReadOnly Property HoraActivacionProcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraActivacionProceso
            End Get
        End Property

        Public ReadOnly Property Terminal_QueEfectuaElCierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_QueEfectuaElCierre
            End Get
        End Property

        Public ReadOnly Property Empleado_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_CierresAutomaticosRow
            Get
                Return CType(Me.Rows(index),Config_CierresAutomaticosRow)
            End Get
        End Property

        Public Event Config_CierresAutomaticosRowChanging As Config_CierresAutomaticosRowChangeEventHandler

        Public Event Config_CierresAutomaticosRowChanged As Config_CierresAutomaticosRowChangeEventHandler

        Public Event Config_CierresAutomaticosRowDeleting As Config_CierresAutomaticosRowChangeEventHandler

        Public Event Config_CierresAutomaticosRowDeleted As Config_CierresAutomaticosRowChangeEventHandler

        Public Overloads Sub AddConfig_CierresAutomaticosRow(ByVal row As Config_CierresAutomaticosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_CierresAutomaticosRow(ByVal Codigo As Decimal, ByVal Tipo_Cierre As Decimal, ByVal HoraActivacionProceso As Date, ByVal Terminal_QueEfectuaElCierre As Decimal, ByVal Empleado_Cierre As Decimal) As Config_CierresAutomaticosRow
            Dim rowConfig_CierresAutomaticosRow As Config_CierresAutomaticosRow = CType(Me.NewRow,Config_CierresAutomaticosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Tipo_Cierre, HoraActivacionProceso, Terminal_QueEfectuaElCierre, Empleado_Cierre}
            rowConfig_CierresAutomaticosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_CierresAutomaticosRow)
            Return rowConfig_CierresAutomaticosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_CierresAutomaticosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_CierresAutomaticosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_CierresAutomaticosDataTable = CType(MyBase.Clone,Config_CierresAutomaticosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_CierresAutomaticosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTipo_Cierre = MyBase.Columns("Tipo_Cierre")
            Me.columnHoraActivacionProceso = MyBase.Columns("HoraActivacionProceso")
            Me.columnTerminal_QueEfectuaElCierre = MyBase.Columns("Terminal_QueEfectuaElCierre")
            Me.columnEmpleado_Cierre = MyBase.Columns("Empleado_Cierre")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTipo_Cierre = New Global.System.Data.DataColumn("Tipo_Cierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Cierre)
            Me.columnHoraActivacionProceso = New Global.System.Data.DataColumn("HoraActivacionProceso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraActivacionProceso)
            Me.columnTerminal_QueEfectuaElCierre = New Global.System.Data.DataColumn("Terminal_QueEfectuaElCierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_QueEfectuaElCierre)
            Me.columnEmpleado_Cierre = New Global.System.Data.DataColumn("Empleado_Cierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewConfig_CierresAutomaticosRow() As Config_CierresAutomaticosRow
            Return CType(Me.NewRow,Config_CierresAutomaticosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_CierresAutomaticosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_CierresAutomaticosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_CierresAutomaticosRowChanged(Me, New Config_CierresAutomaticosRowChangeEvent(CType(e.Row,Config_CierresAutomaticosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_CierresAutomaticosRowChanging(Me, New Config_CierresAutomaticosRowChangeEvent(CType(e.Row,Config_CierresAutomaticosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_CierresAutomaticosRowDeleted(Me, New Config_CierresAutomaticosRowChangeEvent(CType(e.Row,Config_CierresAutomaticosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_CierresAutomaticosRowDeleting(Me, New Config_CierresAutomaticosRowChangeEvent(CType(e.Row,Config_CierresAutomaticosRow), e.Action))
        End Sub

        Public Sub RemoveConfig_CierresAutomaticosRow(ByVal row As Config_CierresAutomaticosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_CierresAutomaticosRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_CierresAutomaticos As Config_CierresAutomaticosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_CierresAutomaticos = CType(Me.Table,Config_CierresAutomaticosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableConfig_CierresAutomaticos.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableConfig_CierresAutomaticos.CodigoColumn) = value
            End Set
        End Property

        Public Property Tipo_Cierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CierresAutomaticos.Tipo_CierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Cierre' in table 'Config_CierresAutomaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CierresAutomaticos.Tipo_CierreColumn) = value
            End Set
        End Property

        Public Property HoraActivacionProceso() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CierresAutomaticos.HoraActivacionProcesoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraActivacionProceso' in table 'Config_CierresAutomaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CierresAutomaticos.HoraActivacionProcesoColumn) = value
            End Set
        End Property

        Public Property Terminal_QueEfectuaElCierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CierresAutomaticos.Terminal_QueEfectuaElCierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_QueEfectuaElCierre' in table 'Config_CierresAutomaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CierresAutomaticos.Terminal_QueEfectuaElCierreColumn) = value
            End Set
        End Property

        Public Property Empleado_Cierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CierresAutomaticos.Empleado_CierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre' in table 'Config_CierresAutomaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CierresAutomaticos.Empleado_CierreColumn) = value
            End Set
        End Property

        Public Function IsTipo_CierreNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CierresAutomaticos.Tipo_CierreColumn)
        End Function

        Public Sub SetTipo_CierreNull()
            Me(Me.tableConfig_CierresAutomaticos.Tipo_CierreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHoraActivacionProcesoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CierresAutomaticos.HoraActivacionProcesoColumn)
        End Function

        Public Sub SetHoraActivacionProcesoNull()
            Me(Me.tableConfig_CierresAutomaticos.HoraActivacionProcesoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminal_QueEfectuaElCierreNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CierresAutomaticos.Terminal_QueEfectuaElCierreColumn)
        End Function

        Public Sub SetTerminal_QueEfectuaElCierreNull()
            Me(Me.tableConfig_CierresAutomaticos.Terminal_QueEfectuaElCierreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpleado_CierreNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CierresAutomaticos.Empleado_CierreColumn)
        End Function

        Public Sub SetEmpleado_CierreNull()
            Me(Me.tableConfig_CierresAutomaticos.Empleado_CierreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Config_CierresAutomaticosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_CierresAutomaticosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_CierresAutomaticosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_CierresAutomaticosRow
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
