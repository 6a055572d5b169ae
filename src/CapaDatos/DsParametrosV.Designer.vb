Option Strict Off
Option Explicit On

' Typed DataSet DsParametrosV: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsParametrosV
    Inherits Global.System.Data.DataSet

    Private tableParametrosV As ParametrosVDataTable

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
    Public ReadOnly Property ParametrosV() As ParametrosVDataTable
        Get
            Return Me.tableParametrosV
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
        Dim cln As DsParametrosV = CType(MyBase.Clone,DsParametrosV)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableParametrosV = CType(MyBase.Tables("ParametrosV"),ParametrosVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametrosV) Is Nothing) Then
                Me.tableParametrosV.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsParametrosV"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsParametrosV.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableParametrosV = New ParametrosVDataTable()
        MyBase.Tables.Add(Me.tableParametrosV)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ParametrosVRowChangeEventHandler(ByVal sender As Object, ByVal e As ParametrosVRowChangeEvent)

    Partial Public Class ParametrosVDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametrosVRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnVersion As Global.System.Data.DataColumn

        Private columnSubversion As Global.System.Data.DataColumn

        Private columnConLicencia As Global.System.Data.DataColumn

        Private columnControl_Maquina As Global.System.Data.DataColumn

        Private columnSubcontrol As Global.System.Data.DataColumn

        Private columnNumRegistro As Global.System.Data.DataColumn

        Private columnNumAplicacion As Global.System.Data.DataColumn

        Private columnNumTipoRed As Global.System.Data.DataColumn

        Private columnModulos As Global.System.Data.DataColumn

        Private columnTipoLicencia As Global.System.Data.DataColumn

        Private columnNumReinstalacion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ParametrosV"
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

        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property

        Public ReadOnly Property SubversionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubversion
            End Get
        End Property

        Public ReadOnly Property ConLicenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConLicencia
            End Get
        End Property

        Public ReadOnly Property Control_MaquinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Maquina
            End Get
        End Property

        Public ReadOnly Property SubcontrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcontrol
            End Get
        End Property

        Public ReadOnly Property NumRegistroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumRegistro
            End Get
        End Property

        Public ReadOnly Property NumAplicacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumAplicacion
            End Get
        End Property

        Public ReadOnly Property NumTipoRedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTipoRed
            End Get
        End Property

        Public ReadOnly Property ModulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModulos
            End Get
        End Property

        Public ReadOnly Property TipoLicenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoLicencia
            End Get
        End Property

        Public ReadOnly Property NumReinstalacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumReinstalacion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ParametrosVRow
            Get
                Return CType(Me.Rows(index),ParametrosVRow)
            End Get
        End Property

        Public Event ParametrosVRowChanging As ParametrosVRowChangeEventHandler

        Public Event ParametrosVRowChanged As ParametrosVRowChangeEventHandler

        Public Event ParametrosVRowDeleting As ParametrosVRowChangeEventHandler

        Public Event ParametrosVRowDeleted As ParametrosVRowChangeEventHandler

        Public Overloads Sub AddParametrosVRow(ByVal row As ParametrosVRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddParametrosVRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Version As Decimal, ByVal Subversion As Decimal, ByVal ConLicencia As Boolean, ByVal Control_Maquina As String, ByVal Subcontrol As String, ByVal NumRegistro As String, ByVal NumAplicacion As String, ByVal NumTipoRed As String, ByVal Modulos As String, ByVal TipoLicencia As Decimal, ByVal NumReinstalacion As Decimal) As ParametrosVRow
            Dim rowParametrosVRow As ParametrosVRow = CType(Me.NewRow,ParametrosVRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Version, Subversion, ConLicencia, Control_Maquina, Subcontrol, NumRegistro, NumAplicacion, NumTipoRed, Modulos, TipoLicencia, NumReinstalacion}
            rowParametrosVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParametrosVRow)
            Return rowParametrosVRow
        End Function

        Public Function FindByConLicenciaControl_MaquinaModulosNumAplicacionNumRegistroNumReinstalacionNumTipoRedSubcontrolSubversionTerminalTipoLicenciaVersion(ByVal ConLicencia As Boolean, ByVal Control_Maquina As String, ByVal Modulos As String, ByVal NumAplicacion As String, ByVal NumRegistro As String, ByVal NumReinstalacion As Decimal, ByVal NumTipoRed As String, ByVal Subcontrol As String, ByVal Subversion As Decimal, ByVal Terminal As Decimal, ByVal TipoLicencia As Decimal, ByVal Version As Decimal) As ParametrosVRow
            Return CType(Me.Rows.Find(New Object() {ConLicencia, Control_Maquina, Modulos, NumAplicacion, NumRegistro, NumReinstalacion, NumTipoRed, Subcontrol, Subversion, Terminal, TipoLicencia, Version}),ParametrosVRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParametrosVDataTable = CType(MyBase.Clone,ParametrosVDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParametrosVDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnSubversion = MyBase.Columns("Subversion")
            Me.columnConLicencia = MyBase.Columns("ConLicencia")
            Me.columnControl_Maquina = MyBase.Columns("Control_Maquina")
            Me.columnSubcontrol = MyBase.Columns("Subcontrol")
            Me.columnNumRegistro = MyBase.Columns("NumRegistro")
            Me.columnNumAplicacion = MyBase.Columns("NumAplicacion")
            Me.columnNumTipoRed = MyBase.Columns("NumTipoRed")
            Me.columnModulos = MyBase.Columns("Modulos")
            Me.columnTipoLicencia = MyBase.Columns("TipoLicencia")
            Me.columnNumReinstalacion = MyBase.Columns("NumReinstalacion")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnSubversion = New Global.System.Data.DataColumn("Subversion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubversion)
            Me.columnConLicencia = New Global.System.Data.DataColumn("ConLicencia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConLicencia)
            Me.columnControl_Maquina = New Global.System.Data.DataColumn("Control_Maquina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Maquina)
            Me.columnSubcontrol = New Global.System.Data.DataColumn("Subcontrol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcontrol)
            Me.columnNumRegistro = New Global.System.Data.DataColumn("NumRegistro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumRegistro)
            Me.columnNumAplicacion = New Global.System.Data.DataColumn("NumAplicacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumAplicacion)
            Me.columnNumTipoRed = New Global.System.Data.DataColumn("NumTipoRed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTipoRed)
            Me.columnModulos = New Global.System.Data.DataColumn("Modulos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModulos)
            Me.columnTipoLicencia = New Global.System.Data.DataColumn("TipoLicencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoLicencia)
            Me.columnNumReinstalacion = New Global.System.Data.DataColumn("NumReinstalacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumReinstalacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnConLicencia, Me.columnControl_Maquina, Me.columnModulos, Me.columnNumAplicacion, Me.columnNumRegistro, Me.columnNumReinstalacion, Me.columnNumTipoRed, Me.columnSubcontrol, Me.columnSubversion, Me.columnTerminal, Me.columnTipoLicencia, Me.columnVersion}, true))
            Me.columnConLicencia.AllowDBNull = false
            Me.columnControl_Maquina.AllowDBNull = false
            Me.columnModulos.AllowDBNull = false
            Me.columnNumAplicacion.AllowDBNull = false
            Me.columnNumRegistro.AllowDBNull = false
            Me.columnNumReinstalacion.AllowDBNull = false
            Me.columnNumTipoRed.AllowDBNull = false
            Me.columnSubcontrol.AllowDBNull = false
            Me.columnSubversion.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipoLicencia.AllowDBNull = false
            Me.columnVersion.AllowDBNull = false
        End Sub

        Public Function NewParametrosVRow() As ParametrosVRow
            Return CType(Me.NewRow,ParametrosVRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParametrosVRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParametrosVRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ParametrosVRowChanged(Me, New ParametrosVRowChangeEvent(CType(e.Row,ParametrosVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ParametrosVRowChanging(Me, New ParametrosVRowChangeEvent(CType(e.Row,ParametrosVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ParametrosVRowDeleted(Me, New ParametrosVRowChangeEvent(CType(e.Row,ParametrosVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ParametrosVRowDeleting(Me, New ParametrosVRowChangeEvent(CType(e.Row,ParametrosVRow), e.Action))
        End Sub

        Public Sub RemoveParametrosVRow(ByVal row As ParametrosVRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ParametrosVRow
        Inherits Global.System.Data.DataRow

        Private tableParametrosV As ParametrosVDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametrosV = CType(Me.Table,ParametrosVDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosV.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ParametrosV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosV.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableParametrosV.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ParametrosV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosV.FechaColumn) = value
            End Set
        End Property

        Public Property Version() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosV.VersionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version' in table 'ParametrosV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosV.VersionColumn) = value
            End Set
        End Property

        Public Property Subversion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosV.SubversionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subversion' in table 'ParametrosV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosV.SubversionColumn) = value
            End Set
        End Property

        Public Property Modulos() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosV.ModulosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modulos' in table 'ParametrosV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosV.ModulosColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableParametrosV.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableParametrosV.FechaColumn)
        End Function
    End Class

    Public Class ParametrosVRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ParametrosVRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ParametrosVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ParametrosVRow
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
