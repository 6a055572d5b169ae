Option Strict Off
Option Explicit On

' Typed DataSet DsConfigPulseras: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigPulseras
    Inherits Global.System.Data.DataSet

    Private tableConfig_PulserasProximidad As Config_PulserasProximidadDataTable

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
    Public ReadOnly Property Config_PulserasProximidad() As Config_PulserasProximidadDataTable
        Get
            Return Me.tableConfig_PulserasProximidad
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
        Dim cln As DsConfigPulseras = CType(MyBase.Clone,DsConfigPulseras)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_PulserasProximidad = CType(MyBase.Tables("Config_PulserasProximidad"),Config_PulserasProximidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_PulserasProximidad) Is Nothing) Then
                Me.tableConfig_PulserasProximidad.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigPulseras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigPulseras.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_PulserasProximidad = New Config_PulserasProximidadDataTable()
        MyBase.Tables.Add(Me.tableConfig_PulserasProximidad)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_PulserasProximidadRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_PulserasProximidadRowChangeEvent)

    Partial Public Class Config_PulserasProximidadDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_PulserasProximidadRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNum_Puerto As Global.System.Data.DataColumn

        Private columnVelocidad_Transmision As Global.System.Data.DataColumn

        Private columnParidad As Global.System.Data.DataColumn

        Private columnNum_Bits As Global.System.Data.DataColumn

        Private columnNum_Bits_Paro As Global.System.Data.DataColumn

        Private columnTipoDispositivo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_PulserasProximidad"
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

        Public ReadOnly Property Num_PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Puerto
            End Get
        End Property

        Public ReadOnly Property Velocidad_TransmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelocidad_Transmision
            End Get
        End Property

        Public ReadOnly Property ParidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParidad
            End Get
        End Property

        Public ReadOnly Property Num_BitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Bits
            End Get
        End Property

        Public ReadOnly Property Num_Bits_ParoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Bits_Paro
            End Get
        End Property

        Public ReadOnly Property TipoDispositivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDispositivo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_PulserasProximidadRow
            Get
                Return CType(Me.Rows(index),Config_PulserasProximidadRow)
            End Get
        End Property

        Public Event Config_PulserasProximidadRowChanging As Config_PulserasProximidadRowChangeEventHandler

        Public Event Config_PulserasProximidadRowChanged As Config_PulserasProximidadRowChangeEventHandler

        Public Event Config_PulserasProximidadRowDeleting As Config_PulserasProximidadRowChangeEventHandler

        Public Event Config_PulserasProximidadRowDeleted As Config_PulserasProximidadRowChangeEventHandler

        Public Overloads Sub AddConfig_PulserasProximidadRow(ByVal row As Config_PulserasProximidadRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_PulserasProximidadRow(ByVal Terminal As Decimal, ByVal Num_Puerto As Decimal, ByVal Velocidad_Transmision As Integer, ByVal Paridad As Integer, ByVal Num_Bits As Integer, ByVal Num_Bits_Paro As Integer, ByVal TipoDispositivo As Integer) As Config_PulserasProximidadRow
            Dim rowConfig_PulserasProximidadRow As Config_PulserasProximidadRow = CType(Me.NewRow,Config_PulserasProximidadRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Num_Puerto, Velocidad_Transmision, Paridad, Num_Bits, Num_Bits_Paro, TipoDispositivo}
            rowConfig_PulserasProximidadRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_PulserasProximidadRow)
            Return rowConfig_PulserasProximidadRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_PulserasProximidadRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_PulserasProximidadRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_PulserasProximidadDataTable = CType(MyBase.Clone,Config_PulserasProximidadDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_PulserasProximidadDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Puerto = MyBase.Columns("Num_Puerto")
            Me.columnVelocidad_Transmision = MyBase.Columns("Velocidad_Transmision")
            Me.columnParidad = MyBase.Columns("Paridad")
            Me.columnNum_Bits = MyBase.Columns("Num_Bits")
            Me.columnNum_Bits_Paro = MyBase.Columns("Num_Bits_Paro")
            Me.columnTipoDispositivo = MyBase.Columns("TipoDispositivo")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Puerto = New Global.System.Data.DataColumn("Num_Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Puerto)
            Me.columnVelocidad_Transmision = New Global.System.Data.DataColumn("Velocidad_Transmision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelocidad_Transmision)
            Me.columnParidad = New Global.System.Data.DataColumn("Paridad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParidad)
            Me.columnNum_Bits = New Global.System.Data.DataColumn("Num_Bits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Bits)
            Me.columnNum_Bits_Paro = New Global.System.Data.DataColumn("Num_Bits_Paro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Bits_Paro)
            Me.columnTipoDispositivo = New Global.System.Data.DataColumn("TipoDispositivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDispositivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_PulserasProximidadRow() As Config_PulserasProximidadRow
            Return CType(Me.NewRow,Config_PulserasProximidadRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_PulserasProximidadRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_PulserasProximidadRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_PulserasProximidadRowChanged(Me, New Config_PulserasProximidadRowChangeEvent(CType(e.Row,Config_PulserasProximidadRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_PulserasProximidadRowChanging(Me, New Config_PulserasProximidadRowChangeEvent(CType(e.Row,Config_PulserasProximidadRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_PulserasProximidadRowDeleted(Me, New Config_PulserasProximidadRowChangeEvent(CType(e.Row,Config_PulserasProximidadRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_PulserasProximidadRowDeleting(Me, New Config_PulserasProximidadRowChangeEvent(CType(e.Row,Config_PulserasProximidadRow), e.Action))
        End Sub

        Public Sub RemoveConfig_PulserasProximidadRow(ByVal row As Config_PulserasProximidadRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_PulserasProximidadRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_PulserasProximidad As Config_PulserasProximidadDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_PulserasProximidad = CType(Me.Table,Config_PulserasProximidadDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PulserasProximidad.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_PulserasProximidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PulserasProximidad.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PulserasProximidad.Num_PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Puerto' in table 'Config_PulserasProximidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PulserasProximidad.Num_PuertoColumn) = value
            End Set
        End Property

        Public Property Velocidad_Transmision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PulserasProximidad.Velocidad_TransmisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocidad_Transmision' in table 'Config_PulserasProximidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PulserasProximidad.Velocidad_TransmisionColumn) = value
            End Set
        End Property

        Public Property Paridad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PulserasProximidad.ParidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paridad' in table 'Config_PulserasProximidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PulserasProximidad.ParidadColumn) = value
            End Set
        End Property

        Public Property Num_Bits() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PulserasProximidad.Num_BitsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Bits' in table 'Config_PulserasProximidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PulserasProximidad.Num_BitsColumn) = value
            End Set
        End Property

        Public Property Num_Bits_Paro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PulserasProximidad.Num_Bits_ParoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Bits_Paro' in table 'Config_PulserasProximidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PulserasProximidad.Num_Bits_ParoColumn) = value
            End Set
        End Property

        Public Property TipoDispositivo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableConfig_PulserasProximidad.TipoDispositivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDispositivo' in table 'Config_PulserasProximidad' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_PulserasProximidad.TipoDispositivoColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_PulserasProximidad.TerminalColumn)
        End Function
    End Class

    Public Class Config_PulserasProximidadRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_PulserasProximidadRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_PulserasProximidadRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_PulserasProximidadRow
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
