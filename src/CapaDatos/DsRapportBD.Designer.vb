Option Strict Off
Option Explicit On

' Typed DataSet DsRapportBD, written in the designer's own shape;
' its tables and columns are those App's DeletedReportForm and FormsBasicos's KeyStyleSelectionForm and SelectScreenForm bind and read.

Partial Public Class DsRapportBD
    Inherits Global.System.Data.DataSet

    Private tableRapportBD As RapportBDDataTable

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
    Public ReadOnly Property RapportBD() As RapportBDDataTable
        Get
            Return Me.tableRapportBD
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
        Dim cln As DsRapportBD = CType(MyBase.Clone,DsRapportBD)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRapportBD = CType(MyBase.Tables("RapportBD"),RapportBDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRapportBD) Is Nothing) Then
                Me.tableRapportBD.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsRapportBD"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRapportBD.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRapportBD = New RapportBDDataTable()
        MyBase.Tables.Add(Me.tableRapportBD)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub RapportBDRowChangeEventHandler(ByVal sender As Object, ByVal e As RapportBDRowChangeEvent)

    Partial Public Class RapportBDDataTable
        Inherits Global.System.Data.TypedTableBase(Of RapportBDRow)

        Private columnFecha_Hora As Global.System.Data.DataColumn

        Private columnTipoMovimiento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RapportBD"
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

        Public ReadOnly Property Fecha_HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Hora
            End Get
        End Property

        Public ReadOnly Property TipoMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMovimiento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RapportBDRow
            Get
                Return CType(Me.Rows(index),RapportBDRow)
            End Get
        End Property

        Public Event RapportBDRowChanging As RapportBDRowChangeEventHandler

        Public Event RapportBDRowChanged As RapportBDRowChangeEventHandler

        Public Event RapportBDRowDeleting As RapportBDRowChangeEventHandler

        Public Event RapportBDRowDeleted As RapportBDRowChangeEventHandler

        Public Overloads Sub AddRapportBDRow(ByVal row As RapportBDRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRapportBDRow(ByVal Fecha_Hora As Date, ByVal TipoMovimiento As String, ByVal Descripcion As String) As RapportBDRow
            Dim rowRapportBDRow As RapportBDRow = CType(Me.NewRow,RapportBDRow)
            Dim columnValuesArray() As Object = New Object() {Fecha_Hora, TipoMovimiento, Descripcion}
            rowRapportBDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRapportBDRow)
            Return rowRapportBDRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RapportBDDataTable = CType(MyBase.Clone,RapportBDDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RapportBDDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha_Hora = MyBase.Columns("Fecha_Hora")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnFecha_Hora = New Global.System.Data.DataColumn("Fecha_Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Hora)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewRapportBDRow() As RapportBDRow
            Return CType(Me.NewRow,RapportBDRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RapportBDRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RapportBDRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RapportBDRowChanged(Me, New RapportBDRowChangeEvent(CType(e.Row,RapportBDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RapportBDRowChanging(Me, New RapportBDRowChangeEvent(CType(e.Row,RapportBDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RapportBDRowDeleted(Me, New RapportBDRowChangeEvent(CType(e.Row,RapportBDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RapportBDRowDeleting(Me, New RapportBDRowChangeEvent(CType(e.Row,RapportBDRow), e.Action))
        End Sub

        Public Sub RemoveRapportBDRow(ByVal row As RapportBDRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RapportBDRow
        Inherits Global.System.Data.DataRow

        Private tableRapportBD As RapportBDDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRapportBD = CType(Me.Table,RapportBDDataTable)
        End Sub

        Public Property Fecha_Hora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRapportBD.Fecha_HoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Hora' in table 'RapportBD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportBD.Fecha_HoraColumn) = value
            End Set
        End Property

        Public Property TipoMovimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableRapportBD.TipoMovimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoMovimiento' in table 'RapportBD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportBD.TipoMovimientoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRapportBD.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'RapportBD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportBD.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsFecha_HoraNull() As Boolean
            Return Me.IsNull(Me.tableRapportBD.Fecha_HoraColumn)
        End Function

        Public Sub SetFecha_HoraNull()
            Me(Me.tableRapportBD.Fecha_HoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoMovimientoNull() As Boolean
            Return Me.IsNull(Me.tableRapportBD.TipoMovimientoColumn)
        End Function

        Public Sub SetTipoMovimientoNull()
            Me(Me.tableRapportBD.TipoMovimientoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableRapportBD.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableRapportBD.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class RapportBDRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RapportBDRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RapportBDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RapportBDRow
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
