Option Strict Off
Option Explicit On

' Typed DataSet DsDatosEmpresa_ControlPresencia: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsDatosEmpresa_ControlPresencia
    Inherits Global.System.Data.DataSet

    Private tableDatosEmpresa_ControlPresencia As DatosEmpresa_ControlPresenciaDataTable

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
    Public ReadOnly Property DatosEmpresa_ControlPresencia() As DatosEmpresa_ControlPresenciaDataTable
        Get
            Return Me.tableDatosEmpresa_ControlPresencia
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
        Dim cln As DsDatosEmpresa_ControlPresencia = CType(MyBase.Clone,DsDatosEmpresa_ControlPresencia)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDatosEmpresa_ControlPresencia = CType(MyBase.Tables("DatosEmpresa_ControlPresencia"),DatosEmpresa_ControlPresenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatosEmpresa_ControlPresencia) Is Nothing) Then
                Me.tableDatosEmpresa_ControlPresencia.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsDatosEmpresa_ControlPresencia"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsDatosEmpresa_ControlPresencia.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDatosEmpresa_ControlPresencia = New DatosEmpresa_ControlPresenciaDataTable()
        MyBase.Tables.Add(Me.tableDatosEmpresa_ControlPresencia)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DatosEmpresa_ControlPresenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As DatosEmpresa_ControlPresenciaRowChangeEvent)

    Partial Public Class DatosEmpresa_ControlPresenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatosEmpresa_ControlPresenciaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombreEmpresa As Global.System.Data.DataColumn

        Private columnNif As Global.System.Data.DataColumn

        Private columnMostrarEmpleadosPresentes As Global.System.Data.DataColumn

        Private columnHoraInicial_HorarioNocturno As Global.System.Data.DataColumn

        Private columnHoraFinal_HorarioNocturno As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnToken As Global.System.Data.DataColumn

        Private columnCodigoCheckPoint As Global.System.Data.DataColumn

        Private columnActivarLog As Global.System.Data.DataColumn

        Private columnUrlApi As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DatosEmpresa_ControlPresencia"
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

        Public ReadOnly Property NombreEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmpresa
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property MostrarEmpleadosPresentesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarEmpleadosPresentes
            End Get
        End Property

        Public ReadOnly Property HoraInicial_HorarioNocturnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial_HorarioNocturno
            End Get
        End Property

        Public ReadOnly Property HoraFinal_HorarioNocturnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinal_HorarioNocturno
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property TokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToken
            End Get
        End Property

        Public ReadOnly Property CodigoCheckPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCheckPoint
            End Get
        End Property

        Public ReadOnly Property ActivarLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarLog
            End Get
        End Property

        Public ReadOnly Property UrlApiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUrlApi
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DatosEmpresa_ControlPresenciaRow
            Get
                Return CType(Me.Rows(index),DatosEmpresa_ControlPresenciaRow)
            End Get
        End Property

        Public Event DatosEmpresa_ControlPresenciaRowChanging As DatosEmpresa_ControlPresenciaRowChangeEventHandler

        Public Event DatosEmpresa_ControlPresenciaRowChanged As DatosEmpresa_ControlPresenciaRowChangeEventHandler

        Public Event DatosEmpresa_ControlPresenciaRowDeleting As DatosEmpresa_ControlPresenciaRowChangeEventHandler

        Public Event DatosEmpresa_ControlPresenciaRowDeleted As DatosEmpresa_ControlPresenciaRowChangeEventHandler

        Public Overloads Sub AddDatosEmpresa_ControlPresenciaRow(ByVal row As DatosEmpresa_ControlPresenciaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDatosEmpresa_ControlPresenciaRow(ByVal Codigo As Decimal, ByVal NombreEmpresa As String, ByVal Nif As String, ByVal MostrarEmpleadosPresentes As Boolean, ByVal HoraInicial_HorarioNocturno As Date, ByVal HoraFinal_HorarioNocturno As Date, ByVal Tipo As Decimal, ByVal Token As String, ByVal CodigoCheckPoint As Integer, ByVal ActivarLog As Boolean, ByVal UrlApi As String) As DatosEmpresa_ControlPresenciaRow
            Dim rowDatosEmpresa_ControlPresenciaRow As DatosEmpresa_ControlPresenciaRow = CType(Me.NewRow,DatosEmpresa_ControlPresenciaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, NombreEmpresa, Nif, MostrarEmpleadosPresentes, HoraInicial_HorarioNocturno, HoraFinal_HorarioNocturno, Tipo, Token, CodigoCheckPoint, ActivarLog, UrlApi}
            rowDatosEmpresa_ControlPresenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatosEmpresa_ControlPresenciaRow)
            Return rowDatosEmpresa_ControlPresenciaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DatosEmpresa_ControlPresenciaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DatosEmpresa_ControlPresenciaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatosEmpresa_ControlPresenciaDataTable = CType(MyBase.Clone,DatosEmpresa_ControlPresenciaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatosEmpresa_ControlPresenciaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombreEmpresa = MyBase.Columns("NombreEmpresa")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnMostrarEmpleadosPresentes = MyBase.Columns("MostrarEmpleadosPresentes")
            Me.columnHoraInicial_HorarioNocturno = MyBase.Columns("HoraInicial_HorarioNocturno")
            Me.columnHoraFinal_HorarioNocturno = MyBase.Columns("HoraFinal_HorarioNocturno")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnToken = MyBase.Columns("Token")
            Me.columnCodigoCheckPoint = MyBase.Columns("CodigoCheckPoint")
            Me.columnActivarLog = MyBase.Columns("ActivarLog")
            Me.columnUrlApi = MyBase.Columns("UrlApi")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombreEmpresa = New Global.System.Data.DataColumn("NombreEmpresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmpresa)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnMostrarEmpleadosPresentes = New Global.System.Data.DataColumn("MostrarEmpleadosPresentes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEmpleadosPresentes)
            Me.columnHoraInicial_HorarioNocturno = New Global.System.Data.DataColumn("HoraInicial_HorarioNocturno", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraInicial_HorarioNocturno)
            Me.columnHoraFinal_HorarioNocturno = New Global.System.Data.DataColumn("HoraFinal_HorarioNocturno", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraFinal_HorarioNocturno)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnToken = New Global.System.Data.DataColumn("Token", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToken)
            Me.columnCodigoCheckPoint = New Global.System.Data.DataColumn("CodigoCheckPoint", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCheckPoint)
            Me.columnActivarLog = New Global.System.Data.DataColumn("ActivarLog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarLog)
            Me.columnUrlApi = New Global.System.Data.DataColumn("UrlApi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUrlApi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDatosEmpresa_ControlPresenciaRow() As DatosEmpresa_ControlPresenciaRow
            Return CType(Me.NewRow,DatosEmpresa_ControlPresenciaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatosEmpresa_ControlPresenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatosEmpresa_ControlPresenciaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DatosEmpresa_ControlPresenciaRowChanged(Me, New DatosEmpresa_ControlPresenciaRowChangeEvent(CType(e.Row,DatosEmpresa_ControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DatosEmpresa_ControlPresenciaRowChanging(Me, New DatosEmpresa_ControlPresenciaRowChangeEvent(CType(e.Row,DatosEmpresa_ControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DatosEmpresa_ControlPresenciaRowDeleted(Me, New DatosEmpresa_ControlPresenciaRowChangeEvent(CType(e.Row,DatosEmpresa_ControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DatosEmpresa_ControlPresenciaRowDeleting(Me, New DatosEmpresa_ControlPresenciaRowChangeEvent(CType(e.Row,DatosEmpresa_ControlPresenciaRow), e.Action))
        End Sub

        Public Sub RemoveDatosEmpresa_ControlPresenciaRow(ByVal row As DatosEmpresa_ControlPresenciaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DatosEmpresa_ControlPresenciaRow
        Inherits Global.System.Data.DataRow

        Private tableDatosEmpresa_ControlPresencia As DatosEmpresa_ControlPresenciaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatosEmpresa_ControlPresencia = CType(Me.Table,DatosEmpresa_ControlPresenciaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.CodigoColumn) = value
            End Set
        End Property

        Public Property NombreEmpresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.NombreEmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreEmpresa' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.NombreEmpresaColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.NifColumn) = value
            End Set
        End Property

        Public Property HoraInicial_HorarioNocturno() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.HoraInicial_HorarioNocturnoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraInicial_HorarioNocturno' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.HoraInicial_HorarioNocturnoColumn) = value
            End Set
        End Property

        Public Property HoraFinal_HorarioNocturno() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.HoraFinal_HorarioNocturnoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraFinal_HorarioNocturno' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.HoraFinal_HorarioNocturnoColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.TipoColumn) = value
            End Set
        End Property

        Public Property Token() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.TokenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Token' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.TokenColumn) = value
            End Set
        End Property

        Public Property CodigoCheckPoint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.CodigoCheckPointColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCheckPoint' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.CodigoCheckPointColumn) = value
            End Set
        End Property

        Public Property ActivarLog() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDatosEmpresa_ControlPresencia.ActivarLogColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarLog' in table 'DatosEmpresa_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatosEmpresa_ControlPresencia.ActivarLogColumn) = value
            End Set
        End Property
    End Class

    Public Class DatosEmpresa_ControlPresenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DatosEmpresa_ControlPresenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DatosEmpresa_ControlPresenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DatosEmpresa_ControlPresenciaRow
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
