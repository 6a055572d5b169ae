Option Strict Off
Option Explicit On

' Typed DataSet DsControlPresencia: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsControlPresencia
    Inherits Global.System.Data.DataSet

    Private tableControl_Presencia As Control_PresenciaDataTable

    Private tableHistorico_Control_Presencia As Historico_Control_PresenciaDataTable

    Private tableModificar_controlPresencia As Modificar_controlPresenciaDataTable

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
    Public ReadOnly Property Control_Presencia() As Control_PresenciaDataTable
        Get
            Return Me.tableControl_Presencia
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Historico_Control_Presencia() As Historico_Control_PresenciaDataTable
        Get
            Return Me.tableHistorico_Control_Presencia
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
        Dim cln As DsControlPresencia = CType(MyBase.Clone,DsControlPresencia)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableControl_Presencia = CType(MyBase.Tables("Control_Presencia"),Control_PresenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableControl_Presencia) Is Nothing) Then
                Me.tableControl_Presencia.InitVars
            End If
        End If
        Me.tableHistorico_Control_Presencia = CType(MyBase.Tables("Historico_Control_Presencia"),Historico_Control_PresenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHistorico_Control_Presencia) Is Nothing) Then
                Me.tableHistorico_Control_Presencia.InitVars
            End If
        End If
        Me.tableModificar_controlPresencia = CType(MyBase.Tables("Modificar_controlPresencia"),Modificar_controlPresenciaDataTable)
        If (initTable = true) AndAlso (Not (Me.tableModificar_controlPresencia) Is Nothing) Then
            Me.tableModificar_controlPresencia.InitVars
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsControlPresencia"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsControlPresencia.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableControl_Presencia = New Control_PresenciaDataTable()
        MyBase.Tables.Add(Me.tableControl_Presencia)
        Me.tableHistorico_Control_Presencia = New Historico_Control_PresenciaDataTable()
        MyBase.Tables.Add(Me.tableHistorico_Control_Presencia)
        Me.tableModificar_controlPresencia = New Modificar_controlPresenciaDataTable()
        MyBase.Tables.Add(Me.tableModificar_controlPresencia)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Control_PresenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As Control_PresenciaRowChangeEvent)

    Public Delegate Sub Historico_Control_PresenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As Historico_Control_PresenciaRowChangeEvent)

    Partial Public Class Control_PresenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Control_PresenciaRow)

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnNombre_Empleado As Global.System.Data.DataColumn

        Private columnFechaHora_Entrada As Global.System.Data.DataColumn

        Private columnTipo_Entrada As Global.System.Data.DataColumn

        Private columnComentario_Entrada As Global.System.Data.DataColumn

        Private columnFechaHora_Salida As Global.System.Data.DataColumn

        Private columnTipo_Salida As Global.System.Data.DataColumn

        Private columnComentario_Salida As Global.System.Data.DataColumn

        Private columnTipo_Empleado As Global.System.Data.DataColumn

        Private columnModificado As Global.System.Data.DataColumn

        Private columnEnviado_Conectividad As Global.System.Data.DataColumn

        Private columnCodEmpleado_Modificacion As Global.System.Data.DataColumn

        Private columnNomEmpleado_Modificacion As Global.System.Data.DataColumn

        Private columnTipoJornada As Global.System.Data.DataColumn

        Private columnHorasProgramadas As Global.System.Data.DataColumn

        Private columnHorasPactadas As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Control_Presencia"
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

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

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

        Public ReadOnly Property Nombre_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Empleado
            End Get
        End Property

        Public ReadOnly Property FechaHora_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaHora_Entrada
            End Get
        End Property

        Public ReadOnly Property Tipo_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Entrada
            End Get
        End Property

        Public ReadOnly Property Comentario_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Entrada
            End Get
        End Property

        Public ReadOnly Property FechaHora_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaHora_Salida
            End Get
        End Property

        Public ReadOnly Property Tipo_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Salida
            End Get
        End Property

        Public ReadOnly Property Comentario_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Salida
            End Get
        End Property

        Public ReadOnly Property Tipo_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Empleado
            End Get
        End Property

        Public ReadOnly Property ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificado
            End Get
        End Property

        Public ReadOnly Property Enviado_ConectividadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviado_Conectividad
            End Get
        End Property

        Public ReadOnly Property CodEmpleado_ModificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEmpleado_Modificacion
            End Get
        End Property

        Public ReadOnly Property NomEmpleado_ModificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomEmpleado_Modificacion
            End Get
        End Property

        Public ReadOnly Property TipoJornadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoJornada
            End Get
        End Property

        Public ReadOnly Property HorasProgramadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasProgramadas
            End Get
        End Property

        Public ReadOnly Property HorasPactadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorasPactadas
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Control_PresenciaRow
            Get
                Return CType(Me.Rows(index),Control_PresenciaRow)
            End Get
        End Property

        Public Event Control_PresenciaRowChanging As Control_PresenciaRowChangeEventHandler

        Public Event Control_PresenciaRowChanged As Control_PresenciaRowChangeEventHandler

        Public Event Control_PresenciaRowDeleting As Control_PresenciaRowChangeEventHandler

        Public Event Control_PresenciaRowDeleted As Control_PresenciaRowChangeEventHandler

        Public Overloads Sub AddControl_PresenciaRow(ByVal row As Control_PresenciaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddControl_PresenciaRow(ByVal Empleado As Decimal, ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Nombre_Empleado As String, ByVal FechaHora_Entrada As Date, ByVal Tipo_Entrada As String, ByVal Comentario_Entrada As String, ByVal FechaHora_Salida As Date, ByVal Tipo_Salida As String, ByVal Comentario_Salida As String, ByVal Tipo_Empleado As Decimal, ByVal Modificado As Boolean, ByVal Enviado_Conectividad As Boolean, ByVal CodEmpleado_Modificacion As Decimal, ByVal NomEmpleado_Modificacion As String, ByVal TipoJornada As Decimal, ByVal HorasProgramadas As Decimal, ByVal HorasPactadas As Decimal) As Control_PresenciaRow
            Dim rowControl_PresenciaRow As Control_PresenciaRow = CType(Me.NewRow,Control_PresenciaRow)
            Dim columnValuesArray() As Object = New Object() {Empleado, Terminal, Linea, Nombre_Empleado, FechaHora_Entrada, Tipo_Entrada, Comentario_Entrada, FechaHora_Salida, Tipo_Salida, Comentario_Salida, Tipo_Empleado, Modificado, Enviado_Conectividad, CodEmpleado_Modificacion, NomEmpleado_Modificacion, TipoJornada, HorasProgramadas, HorasPactadas}
            rowControl_PresenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowControl_PresenciaRow)
            Return rowControl_PresenciaRow
        End Function

        Public Function FindByEmpleadoLineaTerminal(ByVal Empleado As Decimal, ByVal Linea As Decimal, ByVal Terminal As Decimal) As Control_PresenciaRow
            Return CType(Me.Rows.Find(New Object() {Empleado, Linea, Terminal}),Control_PresenciaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Control_PresenciaDataTable = CType(MyBase.Clone,Control_PresenciaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Control_PresenciaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNombre_Empleado = MyBase.Columns("Nombre_Empleado")
            Me.columnFechaHora_Entrada = MyBase.Columns("FechaHora_Entrada")
            Me.columnTipo_Entrada = MyBase.Columns("Tipo_Entrada")
            Me.columnComentario_Entrada = MyBase.Columns("Comentario_Entrada")
            Me.columnFechaHora_Salida = MyBase.Columns("FechaHora_Salida")
            Me.columnTipo_Salida = MyBase.Columns("Tipo_Salida")
            Me.columnComentario_Salida = MyBase.Columns("Comentario_Salida")
            Me.columnTipo_Empleado = MyBase.Columns("Tipo_Empleado")
            Me.columnModificado = MyBase.Columns("Modificado")
            Me.columnEnviado_Conectividad = MyBase.Columns("Enviado_Conectividad")
            Me.columnCodEmpleado_Modificacion = MyBase.Columns("CodEmpleado_Modificacion")
            Me.columnNomEmpleado_Modificacion = MyBase.Columns("NomEmpleado_Modificacion")
            Me.columnTipoJornada = MyBase.Columns("TipoJornada")
            Me.columnHorasProgramadas = MyBase.Columns("HorasProgramadas")
            Me.columnHorasPactadas = MyBase.Columns("HorasPactadas")
        End Sub

        Private Sub InitClass()
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNombre_Empleado = New Global.System.Data.DataColumn("Nombre_Empleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Empleado)
            Me.columnFechaHora_Entrada = New Global.System.Data.DataColumn("FechaHora_Entrada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaHora_Entrada)
            Me.columnTipo_Entrada = New Global.System.Data.DataColumn("Tipo_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Entrada)
            Me.columnComentario_Entrada = New Global.System.Data.DataColumn("Comentario_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Entrada)
            Me.columnFechaHora_Salida = New Global.System.Data.DataColumn("FechaHora_Salida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaHora_Salida)
            Me.columnTipo_Salida = New Global.System.Data.DataColumn("Tipo_Salida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Salida)
            Me.columnComentario_Salida = New Global.System.Data.DataColumn("Comentario_Salida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Salida)
            Me.columnTipo_Empleado = New Global.System.Data.DataColumn("Tipo_Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Empleado)
            Me.columnModificado = New Global.System.Data.DataColumn("Modificado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificado)
            Me.columnEnviado_Conectividad = New Global.System.Data.DataColumn("Enviado_Conectividad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado_Conectividad)
            Me.columnCodEmpleado_Modificacion = New Global.System.Data.DataColumn("CodEmpleado_Modificacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEmpleado_Modificacion)
            Me.columnNomEmpleado_Modificacion = New Global.System.Data.DataColumn("NomEmpleado_Modificacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomEmpleado_Modificacion)
            Me.columnTipoJornada = New Global.System.Data.DataColumn("TipoJornada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoJornada)
            Me.columnHorasProgramadas = New Global.System.Data.DataColumn("HorasProgramadas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasProgramadas)
            Me.columnHorasPactadas = New Global.System.Data.DataColumn("HorasPactadas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorasPactadas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmpleado, Me.columnLinea, Me.columnTerminal}, true))
            Me.columnEmpleado.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewControl_PresenciaRow() As Control_PresenciaRow
            Return CType(Me.NewRow,Control_PresenciaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Control_PresenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Control_PresenciaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Control_PresenciaRowChanged(Me, New Control_PresenciaRowChangeEvent(CType(e.Row,Control_PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Control_PresenciaRowChanging(Me, New Control_PresenciaRowChangeEvent(CType(e.Row,Control_PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Control_PresenciaRowDeleted(Me, New Control_PresenciaRowChangeEvent(CType(e.Row,Control_PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Control_PresenciaRowDeleting(Me, New Control_PresenciaRowChangeEvent(CType(e.Row,Control_PresenciaRow), e.Action))
        End Sub

        Public Sub RemoveControl_PresenciaRow(ByVal row As Control_PresenciaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Control_PresenciaRow
        Inherits Global.System.Data.DataRow

        Private tableControl_Presencia As Control_PresenciaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableControl_Presencia = CType(Me.Table,Control_PresenciaDataTable)
        End Sub

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.EmpleadoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.LineaColumn) = value
            End Set
        End Property

        Public Property Nombre_Empleado() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.Nombre_EmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Empleado' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.Nombre_EmpleadoColumn) = value
            End Set
        End Property

        Public Property FechaHora_Entrada() As Date
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.FechaHora_EntradaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaHora_Entrada' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.FechaHora_EntradaColumn) = value
            End Set
        End Property

        Public Property Tipo_Entrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.Tipo_EntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Entrada' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.Tipo_EntradaColumn) = value
            End Set
        End Property

        Public Property Comentario_Entrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.Comentario_EntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Entrada' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.Comentario_EntradaColumn) = value
            End Set
        End Property

        Public Property FechaHora_Salida() As Date
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.FechaHora_SalidaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaHora_Salida' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.FechaHora_SalidaColumn) = value
            End Set
        End Property

        Public Property Tipo_Salida() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.Tipo_SalidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Salida' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.Tipo_SalidaColumn) = value
            End Set
        End Property

        Public Property Comentario_Salida() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.Comentario_SalidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Salida' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.Comentario_SalidaColumn) = value
            End Set
        End Property

        Public Property Tipo_Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.Tipo_EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Empleado' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.Tipo_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Modificado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.ModificadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modificado' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.ModificadoColumn) = value
            End Set
        End Property

        Public Property Enviado_Conectividad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.Enviado_ConectividadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviado_Conectividad' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.Enviado_ConectividadColumn) = value
            End Set
        End Property

        Public Property CodEmpleado_Modificacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.CodEmpleado_ModificacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEmpleado_Modificacion' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.CodEmpleado_ModificacionColumn) = value
            End Set
        End Property

        Public Property NomEmpleado_Modificacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.NomEmpleado_ModificacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomEmpleado_Modificacion' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.NomEmpleado_ModificacionColumn) = value
            End Set
        End Property

        Public Property TipoJornada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.TipoJornadaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoJornada' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.TipoJornadaColumn) = value
            End Set
        End Property

        Public Property HorasProgramadas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.HorasProgramadasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasProgramadas' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.HorasProgramadasColumn) = value
            End Set
        End Property

        Public Property HorasPactadas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableControl_Presencia.HorasPactadasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorasPactadas' in table 'Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableControl_Presencia.HorasPactadasColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableControl_Presencia.TerminalColumn)
        End Function
    End Class

    Public Class Control_PresenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Control_PresenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Control_PresenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Control_PresenciaRow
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

    Partial Public Class Historico_Control_PresenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Historico_Control_PresenciaRow)

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnNombre_Empleado As Global.System.Data.DataColumn

        Private columnFechaHora_Entrada As Global.System.Data.DataColumn

        Private columnTipo_Entrada As Global.System.Data.DataColumn

        Private columnComentario_Entrada As Global.System.Data.DataColumn

        Private columnFechaHora_Salida As Global.System.Data.DataColumn

        Private columnTipo_Salida As Global.System.Data.DataColumn

        Private columnComentario_Salida As Global.System.Data.DataColumn

        Private columnTipo_Empleado As Global.System.Data.DataColumn

        Private columnModificado As Global.System.Data.DataColumn

        Private columnFecha_Anulacion As Global.System.Data.DataColumn

        Private columnEmpleado_Anulacion As Global.System.Data.DataColumn

        Private columnNombreEmpleado_Anulacion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Historico_Control_Presencia"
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

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Nombre_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Empleado
            End Get
        End Property

        Public ReadOnly Property FechaHora_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaHora_Entrada
            End Get
        End Property

        Public ReadOnly Property Tipo_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Entrada
            End Get
        End Property

        Public ReadOnly Property Comentario_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Entrada
            End Get
        End Property

        Public ReadOnly Property FechaHora_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaHora_Salida
            End Get
        End Property

        Public ReadOnly Property Tipo_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Salida
            End Get
        End Property

        Public ReadOnly Property Comentario_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Salida
            End Get
        End Property

        Public ReadOnly Property Tipo_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Empleado
            End Get
        End Property

        Public ReadOnly Property ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificado
            End Get
        End Property

        Public ReadOnly Property Fecha_AnulacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Anulacion
            End Get
        End Property

        Public ReadOnly Property Empleado_AnulacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Anulacion
            End Get
        End Property

        Public ReadOnly Property NombreEmpleado_AnulacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreEmpleado_Anulacion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Historico_Control_PresenciaRow
            Get
                Return CType(Me.Rows(index),Historico_Control_PresenciaRow)
            End Get
        End Property

        Public Event Historico_Control_PresenciaRowChanging As Historico_Control_PresenciaRowChangeEventHandler

        Public Event Historico_Control_PresenciaRowChanged As Historico_Control_PresenciaRowChangeEventHandler

        Public Event Historico_Control_PresenciaRowDeleting As Historico_Control_PresenciaRowChangeEventHandler

        Public Event Historico_Control_PresenciaRowDeleted As Historico_Control_PresenciaRowChangeEventHandler

        Public Overloads Sub AddHistorico_Control_PresenciaRow(ByVal row As Historico_Control_PresenciaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddHistorico_Control_PresenciaRow(ByVal Empleado As Decimal, ByVal Linea As Decimal, ByVal Nombre_Empleado As String, ByVal FechaHora_Entrada As Date, ByVal Tipo_Entrada As String, ByVal Comentario_Entrada As String, ByVal FechaHora_Salida As Date, ByVal Tipo_Salida As String, ByVal Comentario_Salida As String, ByVal Tipo_Empleado As Decimal, ByVal Modificado As Boolean, ByVal Fecha_Anulacion As Date, ByVal Empleado_Anulacion As Decimal, ByVal NombreEmpleado_Anulacion As String) As Historico_Control_PresenciaRow
            Dim rowHistorico_Control_PresenciaRow As Historico_Control_PresenciaRow = CType(Me.NewRow,Historico_Control_PresenciaRow)
            Dim columnValuesArray() As Object = New Object() {Empleado, Linea, Nombre_Empleado, FechaHora_Entrada, Tipo_Entrada, Comentario_Entrada, FechaHora_Salida, Tipo_Salida, Comentario_Salida, Tipo_Empleado, Modificado, Fecha_Anulacion, Empleado_Anulacion, NombreEmpleado_Anulacion}
            rowHistorico_Control_PresenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHistorico_Control_PresenciaRow)
            Return rowHistorico_Control_PresenciaRow
        End Function

        Public Function FindByEmpleadoLinea(ByVal Empleado As Decimal, ByVal Linea As Decimal) As Historico_Control_PresenciaRow
            Return CType(Me.Rows.Find(New Object() {Empleado, Linea}),Historico_Control_PresenciaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Historico_Control_PresenciaDataTable = CType(MyBase.Clone,Historico_Control_PresenciaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Historico_Control_PresenciaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNombre_Empleado = MyBase.Columns("Nombre_Empleado")
            Me.columnFechaHora_Entrada = MyBase.Columns("FechaHora_Entrada")
            Me.columnTipo_Entrada = MyBase.Columns("Tipo_Entrada")
            Me.columnComentario_Entrada = MyBase.Columns("Comentario_Entrada")
            Me.columnFechaHora_Salida = MyBase.Columns("FechaHora_Salida")
            Me.columnTipo_Salida = MyBase.Columns("Tipo_Salida")
            Me.columnComentario_Salida = MyBase.Columns("Comentario_Salida")
            Me.columnTipo_Empleado = MyBase.Columns("Tipo_Empleado")
            Me.columnModificado = MyBase.Columns("Modificado")
            Me.columnFecha_Anulacion = MyBase.Columns("Fecha_Anulacion")
            Me.columnEmpleado_Anulacion = MyBase.Columns("Empleado_Anulacion")
            Me.columnNombreEmpleado_Anulacion = MyBase.Columns("NombreEmpleado_Anulacion")
        End Sub

        Private Sub InitClass()
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNombre_Empleado = New Global.System.Data.DataColumn("Nombre_Empleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Empleado)
            Me.columnFechaHora_Entrada = New Global.System.Data.DataColumn("FechaHora_Entrada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaHora_Entrada)
            Me.columnTipo_Entrada = New Global.System.Data.DataColumn("Tipo_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Entrada)
            Me.columnComentario_Entrada = New Global.System.Data.DataColumn("Comentario_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Entrada)
            Me.columnFechaHora_Salida = New Global.System.Data.DataColumn("FechaHora_Salida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaHora_Salida)
            Me.columnTipo_Salida = New Global.System.Data.DataColumn("Tipo_Salida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Salida)
            Me.columnComentario_Salida = New Global.System.Data.DataColumn("Comentario_Salida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Salida)
            Me.columnTipo_Empleado = New Global.System.Data.DataColumn("Tipo_Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Empleado)
            Me.columnModificado = New Global.System.Data.DataColumn("Modificado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificado)
            Me.columnFecha_Anulacion = New Global.System.Data.DataColumn("Fecha_Anulacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Anulacion)
            Me.columnEmpleado_Anulacion = New Global.System.Data.DataColumn("Empleado_Anulacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Anulacion)
            Me.columnNombreEmpleado_Anulacion = New Global.System.Data.DataColumn("NombreEmpleado_Anulacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreEmpleado_Anulacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmpleado, Me.columnLinea}, true))
            Me.columnEmpleado.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewHistorico_Control_PresenciaRow() As Historico_Control_PresenciaRow
            Return CType(Me.NewRow,Historico_Control_PresenciaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Historico_Control_PresenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Historico_Control_PresenciaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Historico_Control_PresenciaRowChanged(Me, New Historico_Control_PresenciaRowChangeEvent(CType(e.Row,Historico_Control_PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Historico_Control_PresenciaRowChanging(Me, New Historico_Control_PresenciaRowChangeEvent(CType(e.Row,Historico_Control_PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Historico_Control_PresenciaRowDeleted(Me, New Historico_Control_PresenciaRowChangeEvent(CType(e.Row,Historico_Control_PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Historico_Control_PresenciaRowDeleting(Me, New Historico_Control_PresenciaRowChangeEvent(CType(e.Row,Historico_Control_PresenciaRow), e.Action))
        End Sub

        Public Sub RemoveHistorico_Control_PresenciaRow(ByVal row As Historico_Control_PresenciaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Historico_Control_PresenciaRow
        Inherits Global.System.Data.DataRow

        Private tableHistorico_Control_Presencia As Historico_Control_PresenciaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHistorico_Control_Presencia = CType(Me.Table,Historico_Control_PresenciaDataTable)
        End Sub

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.EmpleadoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.LineaColumn) = value
            End Set
        End Property

        Public Property Nombre_Empleado() As String
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.Nombre_EmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Empleado' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.Nombre_EmpleadoColumn) = value
            End Set
        End Property

        Public Property FechaHora_Entrada() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.FechaHora_EntradaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaHora_Entrada' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.FechaHora_EntradaColumn) = value
            End Set
        End Property

        Public Property Tipo_Entrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.Tipo_EntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Entrada' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.Tipo_EntradaColumn) = value
            End Set
        End Property

        Public Property Comentario_Entrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.Comentario_EntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Entrada' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.Comentario_EntradaColumn) = value
            End Set
        End Property

        Public Property FechaHora_Salida() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.FechaHora_SalidaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaHora_Salida' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.FechaHora_SalidaColumn) = value
            End Set
        End Property

        Public Property Tipo_Salida() As String
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.Tipo_SalidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Salida' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.Tipo_SalidaColumn) = value
            End Set
        End Property

        Public Property Comentario_Salida() As String
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.Comentario_SalidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Salida' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.Comentario_SalidaColumn) = value
            End Set
        End Property

        Public Property Tipo_Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.Tipo_EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Empleado' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.Tipo_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Modificado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.ModificadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modificado' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.ModificadoColumn) = value
            End Set
        End Property

        Public Property Empleado_Anulacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistorico_Control_Presencia.Empleado_AnulacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Anulacion' in table 'Historico_Control_Presencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistorico_Control_Presencia.Empleado_AnulacionColumn) = value
            End Set
        End Property
    End Class

    Public Class Historico_Control_PresenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Historico_Control_PresenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Historico_Control_PresenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Historico_Control_PresenciaRow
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

    ' The presence records the modify screen (the point of sale's ModificarControlPresenciaForm) edits: entry
    ' and exit date, hour, type and concept apart, and whether the line was changed.
    <Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Modificar_controlPresencia() As Modificar_controlPresenciaDataTable
        Get
            Return Me.tableModificar_controlPresencia
        End Get
    End Property

    Public Delegate Sub Modificar_controlPresenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As Modificar_controlPresenciaRowChangeEvent)

    Partial Public Class Modificar_controlPresenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Modificar_controlPresenciaRow)
        Private columnEmpleado As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnNombre_Empleado As Global.System.Data.DataColumn
        Private columnFecha_Entrada As Global.System.Data.DataColumn
        Private columnHora_Entrada As Global.System.Data.DataColumn
        Private columnTipo_Entrada As Global.System.Data.DataColumn
        Private columnConcepto_Entrada As Global.System.Data.DataColumn
        Private columnFecha_Salida As Global.System.Data.DataColumn
        Private columnHora_Salida As Global.System.Data.DataColumn
        Private columnTipo_Salida As Global.System.Data.DataColumn
        Private columnConcepto_Salida As Global.System.Data.DataColumn
        Private columnModificado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Modificar_controlPresencia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Nombre_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Empleado
            End Get
        End Property

        Public ReadOnly Property Fecha_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Entrada
            End Get
        End Property

        Public ReadOnly Property Hora_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Entrada
            End Get
        End Property

        Public ReadOnly Property Tipo_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Entrada
            End Get
        End Property

        Public ReadOnly Property Concepto_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto_Entrada
            End Get
        End Property

        Public ReadOnly Property Fecha_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Salida
            End Get
        End Property

        Public ReadOnly Property Hora_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Salida
            End Get
        End Property

        Public ReadOnly Property Tipo_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Salida
            End Get
        End Property

        Public ReadOnly Property Concepto_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto_Salida
            End Get
        End Property

        Public ReadOnly Property ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Modificar_controlPresenciaRow
            Get
                Return CType(Me.Rows(index),Modificar_controlPresenciaRow)
            End Get
        End Property

        Public Event Modificar_controlPresenciaRowChanging As Modificar_controlPresenciaRowChangeEventHandler

        Public Event Modificar_controlPresenciaRowChanged As Modificar_controlPresenciaRowChangeEventHandler

        Public Event Modificar_controlPresenciaRowDeleting As Modificar_controlPresenciaRowChangeEventHandler

        Public Event Modificar_controlPresenciaRowDeleted As Modificar_controlPresenciaRowChangeEventHandler

        Public Overloads Sub AddModificar_controlPresenciaRow(ByVal row As Modificar_controlPresenciaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddModificar_controlPresenciaRow(ByVal Empleado As Decimal, ByVal Linea As Decimal, ByVal Nombre_Empleado As String, ByVal Fecha_Entrada As Date, ByVal Hora_Entrada As Date, ByVal Tipo_Entrada As String, ByVal Concepto_Entrada As String, ByVal Fecha_Salida As Date, ByVal Hora_Salida As Date, ByVal Tipo_Salida As String, ByVal Concepto_Salida As String, ByVal Modificado As Boolean) As Modificar_controlPresenciaRow
            Dim rowModificar_controlPresenciaRow As Modificar_controlPresenciaRow = CType(Me.NewRow,Modificar_controlPresenciaRow)
            Dim columnValuesArray() As Object = New Object() {Empleado, Linea, Nombre_Empleado, Fecha_Entrada, Hora_Entrada, Tipo_Entrada, Concepto_Entrada, Fecha_Salida, Hora_Salida, Tipo_Salida, Concepto_Salida, Modificado}
            rowModificar_controlPresenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowModificar_controlPresenciaRow)
            Return rowModificar_controlPresenciaRow
        End Function

        Public Function FindByEmpleadoLinea(ByVal Empleado As Decimal, ByVal Linea As Decimal) As Modificar_controlPresenciaRow
            Return CType(Me.Rows.Find(New Object() {Empleado, Linea}),Modificar_controlPresenciaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Modificar_controlPresenciaDataTable = CType(MyBase.Clone,Modificar_controlPresenciaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Modificar_controlPresenciaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNombre_Empleado = MyBase.Columns("Nombre_Empleado")
            Me.columnFecha_Entrada = MyBase.Columns("Fecha_Entrada")
            Me.columnHora_Entrada = MyBase.Columns("Hora_Entrada")
            Me.columnTipo_Entrada = MyBase.Columns("Tipo_Entrada")
            Me.columnConcepto_Entrada = MyBase.Columns("Concepto_Entrada")
            Me.columnFecha_Salida = MyBase.Columns("Fecha_Salida")
            Me.columnHora_Salida = MyBase.Columns("Hora_Salida")
            Me.columnTipo_Salida = MyBase.Columns("Tipo_Salida")
            Me.columnConcepto_Salida = MyBase.Columns("Concepto_Salida")
            Me.columnModificado = MyBase.Columns("Modificado")
        End Sub

        Private Sub InitClass()
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNombre_Empleado = New Global.System.Data.DataColumn("Nombre_Empleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Empleado)
            Me.columnFecha_Entrada = New Global.System.Data.DataColumn("Fecha_Entrada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Entrada)
            Me.columnHora_Entrada = New Global.System.Data.DataColumn("Hora_Entrada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Entrada)
            Me.columnTipo_Entrada = New Global.System.Data.DataColumn("Tipo_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Entrada)
            Me.columnConcepto_Entrada = New Global.System.Data.DataColumn("Concepto_Entrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto_Entrada)
            Me.columnFecha_Salida = New Global.System.Data.DataColumn("Fecha_Salida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Salida)
            Me.columnHora_Salida = New Global.System.Data.DataColumn("Hora_Salida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Salida)
            Me.columnTipo_Salida = New Global.System.Data.DataColumn("Tipo_Salida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Salida)
            Me.columnConcepto_Salida = New Global.System.Data.DataColumn("Concepto_Salida", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto_Salida)
            Me.columnModificado = New Global.System.Data.DataColumn("Modificado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmpleado, Me.columnLinea}, true))
            Me.columnEmpleado.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewModificar_controlPresenciaRow() As Modificar_controlPresenciaRow
            Return CType(Me.NewRow,Modificar_controlPresenciaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Modificar_controlPresenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Modificar_controlPresenciaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Modificar_controlPresenciaRowChanged(Me, New Modificar_controlPresenciaRowChangeEvent(CType(e.Row,Modificar_controlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Modificar_controlPresenciaRowChanging(Me, New Modificar_controlPresenciaRowChangeEvent(CType(e.Row,Modificar_controlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Modificar_controlPresenciaRowDeleted(Me, New Modificar_controlPresenciaRowChangeEvent(CType(e.Row,Modificar_controlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Modificar_controlPresenciaRowDeleting(Me, New Modificar_controlPresenciaRowChangeEvent(CType(e.Row,Modificar_controlPresenciaRow), e.Action))
        End Sub

        Public Sub RemoveModificar_controlPresenciaRow(ByVal row As Modificar_controlPresenciaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Modificar_controlPresenciaRow
        Inherits Global.System.Data.DataRow
        Private tableModificar_controlPresencia As Modificar_controlPresenciaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModificar_controlPresencia = CType(Me.Table,Modificar_controlPresenciaDataTable)
        End Sub

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.EmpleadoColumn) = value
            End Set
        End Property

        Public Function IsEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.EmpleadoColumn)
        End Function

        Public Sub SetEmpleadoNull()
            Me(Me.tableModificar_controlPresencia.EmpleadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableModificar_controlPresencia.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nombre_Empleado() As String
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Nombre_EmpleadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Empleado' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Nombre_EmpleadoColumn) = value
            End Set
        End Property

        Public Function IsNombre_EmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Nombre_EmpleadoColumn)
        End Function

        Public Sub SetNombre_EmpleadoNull()
            Me(Me.tableModificar_controlPresencia.Nombre_EmpleadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha_Entrada() As Date
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Fecha_EntradaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Entrada' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Fecha_EntradaColumn) = value
            End Set
        End Property

        Public Function IsFecha_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Fecha_EntradaColumn)
        End Function

        Public Sub SetFecha_EntradaNull()
            Me(Me.tableModificar_controlPresencia.Fecha_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Hora_Entrada() As Date
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Hora_EntradaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Entrada' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Hora_EntradaColumn) = value
            End Set
        End Property

        Public Function IsHora_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Hora_EntradaColumn)
        End Function

        Public Sub SetHora_EntradaNull()
            Me(Me.tableModificar_controlPresencia.Hora_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tipo_Entrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Tipo_EntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Entrada' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Tipo_EntradaColumn) = value
            End Set
        End Property

        Public Function IsTipo_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Tipo_EntradaColumn)
        End Function

        Public Sub SetTipo_EntradaNull()
            Me(Me.tableModificar_controlPresencia.Tipo_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Concepto_Entrada() As String
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Concepto_EntradaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto_Entrada' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Concepto_EntradaColumn) = value
            End Set
        End Property

        Public Function IsConcepto_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Concepto_EntradaColumn)
        End Function

        Public Sub SetConcepto_EntradaNull()
            Me(Me.tableModificar_controlPresencia.Concepto_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha_Salida() As Date
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Fecha_SalidaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Salida' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Fecha_SalidaColumn) = value
            End Set
        End Property

        Public Function IsFecha_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Fecha_SalidaColumn)
        End Function

        Public Sub SetFecha_SalidaNull()
            Me(Me.tableModificar_controlPresencia.Fecha_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Hora_Salida() As Date
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Hora_SalidaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Salida' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Hora_SalidaColumn) = value
            End Set
        End Property

        Public Function IsHora_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Hora_SalidaColumn)
        End Function

        Public Sub SetHora_SalidaNull()
            Me(Me.tableModificar_controlPresencia.Hora_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tipo_Salida() As String
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Tipo_SalidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Salida' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Tipo_SalidaColumn) = value
            End Set
        End Property

        Public Function IsTipo_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Tipo_SalidaColumn)
        End Function

        Public Sub SetTipo_SalidaNull()
            Me(Me.tableModificar_controlPresencia.Tipo_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Concepto_Salida() As String
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.Concepto_SalidaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto_Salida' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.Concepto_SalidaColumn) = value
            End Set
        End Property

        Public Function IsConcepto_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.Concepto_SalidaColumn)
        End Function

        Public Sub SetConcepto_SalidaNull()
            Me(Me.tableModificar_controlPresencia.Concepto_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Modificado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableModificar_controlPresencia.ModificadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modificado' in table 'Modificar_controlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModificar_controlPresencia.ModificadoColumn) = value
            End Set
        End Property

        Public Function IsModificadoNull() As Boolean
            Return Me.IsNull(Me.tableModificar_controlPresencia.ModificadoColumn)
        End Function

        Public Sub SetModificadoNull()
            Me(Me.tableModificar_controlPresencia.ModificadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Modificar_controlPresenciaRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Modificar_controlPresenciaRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Modificar_controlPresenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Modificar_controlPresenciaRow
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
