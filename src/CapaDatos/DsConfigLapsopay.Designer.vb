Option Strict Off
Option Explicit On

' Typed DataSet DsConfigLapsopay: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigLapsopay
    Inherits Global.System.Data.DataSet

    Private tableConfig_Lapsopay As Config_LapsopayDataTable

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
    Public ReadOnly Property Config_Lapsopay() As Config_LapsopayDataTable
        Get
            Return Me.tableConfig_Lapsopay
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
        Dim cln As DsConfigLapsopay = CType(MyBase.Clone,DsConfigLapsopay)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Lapsopay = CType(MyBase.Tables("Config_Lapsopay"),Config_LapsopayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Lapsopay) Is Nothing) Then
                Me.tableConfig_Lapsopay.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigLapsopay"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigLapsopay.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Lapsopay = New Config_LapsopayDataTable()
        MyBase.Tables.Add(Me.tableConfig_Lapsopay)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_LapsopayRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_LapsopayRowChangeEvent)

    Partial Public Class Config_LapsopayDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_LapsopayRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivar_Lapsopay As Global.System.Data.DataColumn

        Private columnTerminal_Escucha As Global.System.Data.DataColumn

        Private columnPuerto_Escucha As Global.System.Data.DataColumn

        Private columnFP_Lapsopay As Global.System.Data.DataColumn

        Private columnFicheroCSV As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Lapsopay"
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

        Public ReadOnly Property Activar_LapsopayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Lapsopay
            End Get
        End Property

        Public ReadOnly Property Terminal_EscuchaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Escucha
            End Get
        End Property

        Public ReadOnly Property Puerto_EscuchaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_Escucha
            End Get
        End Property

        Public ReadOnly Property FP_LapsopayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFP_Lapsopay
            End Get
        End Property

        Public ReadOnly Property FicheroCSVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroCSV
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_LapsopayRow
            Get
                Return CType(Me.Rows(index),Config_LapsopayRow)
            End Get
        End Property

        Public Event Config_LapsopayRowChanging As Config_LapsopayRowChangeEventHandler

        Public Event Config_LapsopayRowChanged As Config_LapsopayRowChangeEventHandler

        Public Event Config_LapsopayRowDeleting As Config_LapsopayRowChangeEventHandler

        Public Event Config_LapsopayRowDeleted As Config_LapsopayRowChangeEventHandler

        Public Overloads Sub AddConfig_LapsopayRow(ByVal row As Config_LapsopayRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_LapsopayRow(ByVal Codigo As Decimal, ByVal Activar_Lapsopay As Boolean, ByVal Terminal_Escucha As Decimal, ByVal Puerto_Escucha As Decimal, ByVal FP_Lapsopay As Decimal, ByVal FicheroCSV As String) As Config_LapsopayRow
            Dim rowConfig_LapsopayRow As Config_LapsopayRow = CType(Me.NewRow,Config_LapsopayRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Activar_Lapsopay, Terminal_Escucha, Puerto_Escucha, FP_Lapsopay, FicheroCSV}
            rowConfig_LapsopayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_LapsopayRow)
            Return rowConfig_LapsopayRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_LapsopayRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_LapsopayRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_LapsopayDataTable = CType(MyBase.Clone,Config_LapsopayDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_LapsopayDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivar_Lapsopay = MyBase.Columns("Activar_Lapsopay")
            Me.columnTerminal_Escucha = MyBase.Columns("Terminal_Escucha")
            Me.columnPuerto_Escucha = MyBase.Columns("Puerto_Escucha")
            Me.columnFP_Lapsopay = MyBase.Columns("FP_Lapsopay")
            Me.columnFicheroCSV = MyBase.Columns("FicheroCSV")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivar_Lapsopay = New Global.System.Data.DataColumn("Activar_Lapsopay", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Lapsopay)
            Me.columnTerminal_Escucha = New Global.System.Data.DataColumn("Terminal_Escucha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal_Escucha)
            Me.columnPuerto_Escucha = New Global.System.Data.DataColumn("Puerto_Escucha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_Escucha)
            Me.columnFP_Lapsopay = New Global.System.Data.DataColumn("FP_Lapsopay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFP_Lapsopay)
            Me.columnFicheroCSV = New Global.System.Data.DataColumn("FicheroCSV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroCSV)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_LapsopayRow() As Config_LapsopayRow
            Return CType(Me.NewRow,Config_LapsopayRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_LapsopayRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_LapsopayRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_LapsopayRowChanged(Me, New Config_LapsopayRowChangeEvent(CType(e.Row,Config_LapsopayRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_LapsopayRowChanging(Me, New Config_LapsopayRowChangeEvent(CType(e.Row,Config_LapsopayRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_LapsopayRowDeleted(Me, New Config_LapsopayRowChangeEvent(CType(e.Row,Config_LapsopayRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_LapsopayRowDeleting(Me, New Config_LapsopayRowChangeEvent(CType(e.Row,Config_LapsopayRow), e.Action))
        End Sub

        Public Sub RemoveConfig_LapsopayRow(ByVal row As Config_LapsopayRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_LapsopayRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Lapsopay As Config_LapsopayDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Lapsopay = CType(Me.Table,Config_LapsopayDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Lapsopay.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Lapsopay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Lapsopay.CodigoColumn) = value
            End Set
        End Property

        Public Property Activar_Lapsopay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Lapsopay.Activar_LapsopayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Lapsopay' in table 'Config_Lapsopay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Lapsopay.Activar_LapsopayColumn) = value
            End Set
        End Property

        Public Property Terminal_Escucha() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Lapsopay.Terminal_EscuchaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Escucha' in table 'Config_Lapsopay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Lapsopay.Terminal_EscuchaColumn) = value
            End Set
        End Property

        Public Property Puerto_Escucha() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Lapsopay.Puerto_EscuchaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto_Escucha' in table 'Config_Lapsopay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Lapsopay.Puerto_EscuchaColumn) = value
            End Set
        End Property

        Public Property FP_Lapsopay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Lapsopay.FP_LapsopayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FP_Lapsopay' in table 'Config_Lapsopay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Lapsopay.FP_LapsopayColumn) = value
            End Set
        End Property

        Public Property FicheroCSV() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Lapsopay.FicheroCSVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroCSV' in table 'Config_Lapsopay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Lapsopay.FicheroCSVColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_LapsopayRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_LapsopayRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_LapsopayRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_LapsopayRow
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
