Option Strict Off
Option Explicit On

'The typed DataSet of a communications package (008's PackageImporter, ComponentBase, ExternalFileImport):
'the typed tables its callers name; the other tables a package file carries are read as it holds them.

Partial Public Class DsPaqueteComunicaciones
    Inherits Global.System.Data.DataSet

    Private tableParametrosPaquete As ParametrosPaqueteDataTable
    Private tableFicherosExternos As FicherosExternosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParametrosPaquete() As ParametrosPaqueteDataTable
        Get
            Return Me.tableParametrosPaquete
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FicherosExternos() As FicherosExternosDataTable
        Get
            Return Me.tableFicherosExternos
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPaqueteComunicaciones = CType(MyBase.Clone,DsPaqueteComunicaciones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableParametrosPaquete = CType(MyBase.Tables("ParametrosPaquete"),ParametrosPaqueteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametrosPaquete) Is Nothing) Then
                Me.tableParametrosPaquete.InitVars
            End If
        End If
        Me.tableFicherosExternos = CType(MyBase.Tables("FicherosExternos"),FicherosExternosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFicherosExternos) Is Nothing) Then
                Me.tableFicherosExternos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPaqueteComunicaciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPaqueteComunicaciones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableParametrosPaquete = New ParametrosPaqueteDataTable()
        MyBase.Tables.Add(Me.tableParametrosPaquete)
        Me.tableFicherosExternos = New FicherosExternosDataTable()
        MyBase.Tables.Add(Me.tableFicherosExternos)
    End Sub

    Public Delegate Sub ParametrosPaqueteRowChangeEventHandler(ByVal sender As Object, ByVal e As ParametrosPaqueteRowChangeEvent)

    Public Delegate Sub FicherosExternosRowChangeEventHandler(ByVal sender As Object, ByVal e As FicherosExternosRowChangeEvent)

    Partial Public Class ParametrosPaqueteDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametrosPaqueteRow)
        Private columnOffline As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ParametrosPaquete"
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

        Public ReadOnly Property OfflineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffline
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ParametrosPaqueteRow
            Get
                Return CType(Me.Rows(index),ParametrosPaqueteRow)
            End Get
        End Property

        Public Event ParametrosPaqueteRowChanging As ParametrosPaqueteRowChangeEventHandler

        Public Event ParametrosPaqueteRowChanged As ParametrosPaqueteRowChangeEventHandler

        Public Event ParametrosPaqueteRowDeleting As ParametrosPaqueteRowChangeEventHandler

        Public Event ParametrosPaqueteRowDeleted As ParametrosPaqueteRowChangeEventHandler

        Public Overloads Sub AddParametrosPaqueteRow(ByVal row As ParametrosPaqueteRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddParametrosPaqueteRow(ByVal Offline As Boolean) As ParametrosPaqueteRow
            Dim rowParametrosPaqueteRow As ParametrosPaqueteRow = CType(Me.NewRow,ParametrosPaqueteRow)
            Dim columnValuesArray() As Object = New Object() {Offline}
            rowParametrosPaqueteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParametrosPaqueteRow)
            Return rowParametrosPaqueteRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParametrosPaqueteDataTable = CType(MyBase.Clone,ParametrosPaqueteDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParametrosPaqueteDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnOffline = MyBase.Columns("Offline")
        End Sub

        Private Sub InitClass()
            Me.columnOffline = New Global.System.Data.DataColumn("Offline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffline)
        End Sub

        Public Function NewParametrosPaqueteRow() As ParametrosPaqueteRow
            Return CType(Me.NewRow,ParametrosPaqueteRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParametrosPaqueteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParametrosPaqueteRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ParametrosPaqueteRowChanged(Me, New ParametrosPaqueteRowChangeEvent(CType(e.Row,ParametrosPaqueteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ParametrosPaqueteRowChanging(Me, New ParametrosPaqueteRowChangeEvent(CType(e.Row,ParametrosPaqueteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ParametrosPaqueteRowDeleted(Me, New ParametrosPaqueteRowChangeEvent(CType(e.Row,ParametrosPaqueteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ParametrosPaqueteRowDeleting(Me, New ParametrosPaqueteRowChangeEvent(CType(e.Row,ParametrosPaqueteRow), e.Action))
        End Sub

        Public Sub RemoveParametrosPaqueteRow(ByVal row As ParametrosPaqueteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ParametrosPaqueteRow
        Inherits Global.System.Data.DataRow
        Private tableParametrosPaquete As ParametrosPaqueteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametrosPaquete = CType(Me.Table,ParametrosPaqueteDataTable)
        End Sub

        Public Property Offline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosPaquete.OfflineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Offline' in table 'ParametrosPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosPaquete.OfflineColumn) = value
            End Set
        End Property

        Public Function IsOfflineNull() As Boolean
            Return Me.IsNull(Me.tableParametrosPaquete.OfflineColumn)
        End Function

        Public Sub SetOfflineNull()
            Me(Me.tableParametrosPaquete.OfflineColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ParametrosPaqueteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ParametrosPaqueteRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ParametrosPaqueteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ParametrosPaqueteRow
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

    Partial Public Class FicherosExternosDataTable
        Inherits Global.System.Data.TypedTableBase(Of FicherosExternosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "FicherosExternos"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FicherosExternosRow
            Get
                Return CType(Me.Rows(index),FicherosExternosRow)
            End Get
        End Property

        Public Event FicherosExternosRowChanging As FicherosExternosRowChangeEventHandler

        Public Event FicherosExternosRowChanged As FicherosExternosRowChangeEventHandler

        Public Event FicherosExternosRowDeleting As FicherosExternosRowChangeEventHandler

        Public Event FicherosExternosRowDeleted As FicherosExternosRowChangeEventHandler

        Public Overloads Sub AddFicherosExternosRow(ByVal row As FicherosExternosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FicherosExternosDataTable = CType(MyBase.Clone,FicherosExternosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FicherosExternosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewFicherosExternosRow() As FicherosExternosRow
            Return CType(Me.NewRow,FicherosExternosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FicherosExternosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FicherosExternosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FicherosExternosRowChanged(Me, New FicherosExternosRowChangeEvent(CType(e.Row,FicherosExternosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FicherosExternosRowChanging(Me, New FicherosExternosRowChangeEvent(CType(e.Row,FicherosExternosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FicherosExternosRowDeleted(Me, New FicherosExternosRowChangeEvent(CType(e.Row,FicherosExternosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FicherosExternosRowDeleting(Me, New FicherosExternosRowChangeEvent(CType(e.Row,FicherosExternosRow), e.Action))
        End Sub

        Public Sub RemoveFicherosExternosRow(ByVal row As FicherosExternosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FicherosExternosRow
        Inherits Global.System.Data.DataRow
        Private tableFicherosExternos As FicherosExternosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFicherosExternos = CType(Me.Table,FicherosExternosDataTable)
        End Sub

    End Class

    Public Class FicherosExternosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FicherosExternosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FicherosExternosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FicherosExternosRow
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
