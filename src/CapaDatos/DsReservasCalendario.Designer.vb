Option Strict Off
Option Explicit On

' Typed DataSet DsReservasCalendario (reservation calendars: header with its default profile, and the date
' ranges with their profiles), which FormsBackOffice's ReservasCalendarioForm binds and no file holds, written in the
' designer's shape from the columns the form binds.

Partial Public Class DsReservasCalendario
    Inherits Global.System.Data.DataSet

    Private tableReservasCalendario_Cabecera As ReservasCalendario_CabeceraDataTable
    Private tableReservasCalendario_Lineas As ReservasCalendario_LineasDataTable
    Private relationFK_ReservasCalendario_Lineas_ReservasCalendario_Cabecera As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReservasCalendario_Cabecera() As ReservasCalendario_CabeceraDataTable
        Get
            Return Me.tableReservasCalendario_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReservasCalendario_Lineas() As ReservasCalendario_LineasDataTable
        Get
            Return Me.tableReservasCalendario_Lineas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsReservasCalendario = CType(MyBase.Clone,DsReservasCalendario)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableReservasCalendario_Cabecera = CType(MyBase.Tables("ReservasCalendario_Cabecera"),ReservasCalendario_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservasCalendario_Cabecera) Is Nothing) Then
                Me.tableReservasCalendario_Cabecera.InitVars
            End If
        End If
        Me.tableReservasCalendario_Lineas = CType(MyBase.Tables("ReservasCalendario_Lineas"),ReservasCalendario_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservasCalendario_Lineas) Is Nothing) Then
                Me.tableReservasCalendario_Lineas.InitVars
            End If
        End If
        Me.relationFK_ReservasCalendario_Lineas_ReservasCalendario_Cabecera = Me.Relations("FK_ReservasCalendario_Lineas_ReservasCalendario_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsReservasCalendario"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsReservasCalendario.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReservasCalendario_Cabecera = New ReservasCalendario_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableReservasCalendario_Cabecera)
        Me.tableReservasCalendario_Lineas = New ReservasCalendario_LineasDataTable()
        MyBase.Tables.Add(Me.tableReservasCalendario_Lineas)
        Me.relationFK_ReservasCalendario_Lineas_ReservasCalendario_Cabecera = New Global.System.Data.DataRelation("FK_ReservasCalendario_Lineas_ReservasCalendario_Cabecera", New Global.System.Data.DataColumn() {Me.tableReservasCalendario_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableReservasCalendario_Lineas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_ReservasCalendario_Lineas_ReservasCalendario_Cabecera)
    End Sub

    Public Delegate Sub ReservasCalendario_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservasCalendario_CabeceraRowChangeEvent)

    Public Delegate Sub ReservasCalendario_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As ReservasCalendario_LineasRowChangeEvent)

    Partial Public Class ReservasCalendario_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReservasCalendario_CabeceraRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnPerfilPorDefecto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ReservasCalendario_Cabecera"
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

        Public ReadOnly Property PerfilPorDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfilPorDefecto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ReservasCalendario_CabeceraRow
            Get
                Return CType(Me.Rows(index),ReservasCalendario_CabeceraRow)
            End Get
        End Property

        Public Event ReservasCalendario_CabeceraRowChanging As ReservasCalendario_CabeceraRowChangeEventHandler

        Public Event ReservasCalendario_CabeceraRowChanged As ReservasCalendario_CabeceraRowChangeEventHandler

        Public Event ReservasCalendario_CabeceraRowDeleting As ReservasCalendario_CabeceraRowChangeEventHandler

        Public Event ReservasCalendario_CabeceraRowDeleted As ReservasCalendario_CabeceraRowChangeEventHandler

        Public Overloads Sub AddReservasCalendario_CabeceraRow(ByVal row As ReservasCalendario_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservasCalendario_CabeceraRow(ByVal Codigo As Decimal, ByVal PerfilPorDefecto As Decimal) As ReservasCalendario_CabeceraRow
            Dim rowReservasCalendario_CabeceraRow As ReservasCalendario_CabeceraRow = CType(Me.NewRow,ReservasCalendario_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, PerfilPorDefecto}
            rowReservasCalendario_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservasCalendario_CabeceraRow)
            Return rowReservasCalendario_CabeceraRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReservasCalendario_CabeceraDataTable = CType(MyBase.Clone,ReservasCalendario_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReservasCalendario_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnPerfilPorDefecto = MyBase.Columns("PerfilPorDefecto")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnPerfilPorDefecto = New Global.System.Data.DataColumn("PerfilPorDefecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfilPorDefecto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewReservasCalendario_CabeceraRow() As ReservasCalendario_CabeceraRow
            Return CType(Me.NewRow,ReservasCalendario_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReservasCalendario_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReservasCalendario_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReservasCalendario_CabeceraRowChanged(Me, New ReservasCalendario_CabeceraRowChangeEvent(CType(e.Row,ReservasCalendario_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReservasCalendario_CabeceraRowChanging(Me, New ReservasCalendario_CabeceraRowChangeEvent(CType(e.Row,ReservasCalendario_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReservasCalendario_CabeceraRowDeleted(Me, New ReservasCalendario_CabeceraRowChangeEvent(CType(e.Row,ReservasCalendario_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReservasCalendario_CabeceraRowDeleting(Me, New ReservasCalendario_CabeceraRowChangeEvent(CType(e.Row,ReservasCalendario_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveReservasCalendario_CabeceraRow(ByVal row As ReservasCalendario_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ReservasCalendario_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tableReservasCalendario_Cabecera As ReservasCalendario_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservasCalendario_Cabecera = CType(Me.Table,ReservasCalendario_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservasCalendario_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ReservasCalendario_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservasCalendario_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableReservasCalendario_Cabecera.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableReservasCalendario_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property PerfilPorDefecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservasCalendario_Cabecera.PerfilPorDefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerfilPorDefecto' in table 'ReservasCalendario_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservasCalendario_Cabecera.PerfilPorDefectoColumn) = value
            End Set
        End Property

        Public Function IsPerfilPorDefectoNull() As Boolean
            Return Me.IsNull(Me.tableReservasCalendario_Cabecera.PerfilPorDefectoColumn)
        End Function

        Public Sub SetPerfilPorDefectoNull()
            Me(Me.tableReservasCalendario_Cabecera.PerfilPorDefectoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ReservasCalendario_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ReservasCalendario_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ReservasCalendario_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ReservasCalendario_CabeceraRow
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

    Partial Public Class ReservasCalendario_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReservasCalendario_LineasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnFecha_Inicial As Global.System.Data.DataColumn
        Private columnFecha_Final As Global.System.Data.DataColumn
        Private columnCodigo_Perfil As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ReservasCalendario_Lineas"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Fecha_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial
            End Get
        End Property

        Public ReadOnly Property Fecha_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final
            End Get
        End Property

        Public ReadOnly Property Codigo_PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Perfil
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ReservasCalendario_LineasRow
            Get
                Return CType(Me.Rows(index),ReservasCalendario_LineasRow)
            End Get
        End Property

        Public Event ReservasCalendario_LineasRowChanging As ReservasCalendario_LineasRowChangeEventHandler

        Public Event ReservasCalendario_LineasRowChanged As ReservasCalendario_LineasRowChangeEventHandler

        Public Event ReservasCalendario_LineasRowDeleting As ReservasCalendario_LineasRowChangeEventHandler

        Public Event ReservasCalendario_LineasRowDeleted As ReservasCalendario_LineasRowChangeEventHandler

        Public Overloads Sub AddReservasCalendario_LineasRow(ByVal row As ReservasCalendario_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservasCalendario_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Fecha_Inicial As Date, ByVal Fecha_Final As Date, ByVal Codigo_Perfil As Decimal, ByVal Descripcion As String) As ReservasCalendario_LineasRow
            Dim rowReservasCalendario_LineasRow As ReservasCalendario_LineasRow = CType(Me.NewRow,ReservasCalendario_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Fecha_Inicial, Fecha_Final, Codigo_Perfil, Descripcion}
            rowReservasCalendario_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservasCalendario_LineasRow)
            Return rowReservasCalendario_LineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReservasCalendario_LineasDataTable = CType(MyBase.Clone,ReservasCalendario_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReservasCalendario_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnCodigo_Perfil = MyBase.Columns("Codigo_Perfil")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnCodigo_Perfil = New Global.System.Data.DataColumn("Codigo_Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Perfil)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewReservasCalendario_LineasRow() As ReservasCalendario_LineasRow
            Return CType(Me.NewRow,ReservasCalendario_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReservasCalendario_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReservasCalendario_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReservasCalendario_LineasRowChanged(Me, New ReservasCalendario_LineasRowChangeEvent(CType(e.Row,ReservasCalendario_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReservasCalendario_LineasRowChanging(Me, New ReservasCalendario_LineasRowChangeEvent(CType(e.Row,ReservasCalendario_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReservasCalendario_LineasRowDeleted(Me, New ReservasCalendario_LineasRowChangeEvent(CType(e.Row,ReservasCalendario_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReservasCalendario_LineasRowDeleting(Me, New ReservasCalendario_LineasRowChangeEvent(CType(e.Row,ReservasCalendario_LineasRow), e.Action))
        End Sub

        Public Sub RemoveReservasCalendario_LineasRow(ByVal row As ReservasCalendario_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ReservasCalendario_LineasRow
        Inherits Global.System.Data.DataRow
        Private tableReservasCalendario_Lineas As ReservasCalendario_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservasCalendario_Lineas = CType(Me.Table,ReservasCalendario_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservasCalendario_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ReservasCalendario_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservasCalendario_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableReservasCalendario_Lineas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableReservasCalendario_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservasCalendario_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'ReservasCalendario_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservasCalendario_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableReservasCalendario_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableReservasCalendario_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha_Inicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReservasCalendario_Lineas.Fecha_InicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial' in table 'ReservasCalendario_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservasCalendario_Lineas.Fecha_InicialColumn) = value
            End Set
        End Property

        Public Function IsFecha_InicialNull() As Boolean
            Return Me.IsNull(Me.tableReservasCalendario_Lineas.Fecha_InicialColumn)
        End Function

        Public Sub SetFecha_InicialNull()
            Me(Me.tableReservasCalendario_Lineas.Fecha_InicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha_Final() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReservasCalendario_Lineas.Fecha_FinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final' in table 'ReservasCalendario_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservasCalendario_Lineas.Fecha_FinalColumn) = value
            End Set
        End Property

        Public Function IsFecha_FinalNull() As Boolean
            Return Me.IsNull(Me.tableReservasCalendario_Lineas.Fecha_FinalColumn)
        End Function

        Public Sub SetFecha_FinalNull()
            Me(Me.tableReservasCalendario_Lineas.Fecha_FinalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservasCalendario_Lineas.Codigo_PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Perfil' in table 'ReservasCalendario_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservasCalendario_Lineas.Codigo_PerfilColumn) = value
            End Set
        End Property

        Public Function IsCodigo_PerfilNull() As Boolean
            Return Me.IsNull(Me.tableReservasCalendario_Lineas.Codigo_PerfilColumn)
        End Function

        Public Sub SetCodigo_PerfilNull()
            Me(Me.tableReservasCalendario_Lineas.Codigo_PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservasCalendario_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ReservasCalendario_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservasCalendario_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableReservasCalendario_Lineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableReservasCalendario_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ReservasCalendario_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ReservasCalendario_LineasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ReservasCalendario_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ReservasCalendario_LineasRow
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
