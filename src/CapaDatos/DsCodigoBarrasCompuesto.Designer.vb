Option Strict Off
Option Explicit On

' Typed DataSet DsCodigoBarrasCompuesto (composite bar codes: header, lines and the list of fields a line
' can take), which FormsBackOffice's CodigoBarrasCompuestoForm binds and no file holds, written in the designer's shape
' from the columns the form binds.

Partial Public Class DsCodigoBarrasCompuesto
    Inherits Global.System.Data.DataSet

    Private tableCodigoBarrasCompuesto_Cabecera As CodigoBarrasCompuesto_CabeceraDataTable
    Private tableCodigoBarrasCompuesto_Lineas As CodigoBarrasCompuesto_LineasDataTable
    Private tableCodigoBarrasCompuesto_Campos As CodigoBarrasCompuesto_CamposDataTable
    Private relationFK_CodigoBarrasCompuesto_Lineas_CodigoBarrasCompuesto_Cabecera As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodigoBarrasCompuesto_Cabecera() As CodigoBarrasCompuesto_CabeceraDataTable
        Get
            Return Me.tableCodigoBarrasCompuesto_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodigoBarrasCompuesto_Lineas() As CodigoBarrasCompuesto_LineasDataTable
        Get
            Return Me.tableCodigoBarrasCompuesto_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CodigoBarrasCompuesto_Campos() As CodigoBarrasCompuesto_CamposDataTable
        Get
            Return Me.tableCodigoBarrasCompuesto_Campos
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsCodigoBarrasCompuesto = CType(MyBase.Clone,DsCodigoBarrasCompuesto)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCodigoBarrasCompuesto_Cabecera = CType(MyBase.Tables("CodigoBarrasCompuesto_Cabecera"),CodigoBarrasCompuesto_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodigoBarrasCompuesto_Cabecera) Is Nothing) Then
                Me.tableCodigoBarrasCompuesto_Cabecera.InitVars
            End If
        End If
        Me.tableCodigoBarrasCompuesto_Lineas = CType(MyBase.Tables("CodigoBarrasCompuesto_Lineas"),CodigoBarrasCompuesto_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodigoBarrasCompuesto_Lineas) Is Nothing) Then
                Me.tableCodigoBarrasCompuesto_Lineas.InitVars
            End If
        End If
        Me.tableCodigoBarrasCompuesto_Campos = CType(MyBase.Tables("CodigoBarrasCompuesto_Campos"),CodigoBarrasCompuesto_CamposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodigoBarrasCompuesto_Campos) Is Nothing) Then
                Me.tableCodigoBarrasCompuesto_Campos.InitVars
            End If
        End If
        Me.relationFK_CodigoBarrasCompuesto_Lineas_CodigoBarrasCompuesto_Cabecera = Me.Relations("FK_CodigoBarrasCompuesto_Lineas_CodigoBarrasCompuesto_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsCodigoBarrasCompuesto"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCodigoBarrasCompuesto.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCodigoBarrasCompuesto_Cabecera = New CodigoBarrasCompuesto_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableCodigoBarrasCompuesto_Cabecera)
        Me.tableCodigoBarrasCompuesto_Lineas = New CodigoBarrasCompuesto_LineasDataTable()
        MyBase.Tables.Add(Me.tableCodigoBarrasCompuesto_Lineas)
        Me.tableCodigoBarrasCompuesto_Campos = New CodigoBarrasCompuesto_CamposDataTable()
        MyBase.Tables.Add(Me.tableCodigoBarrasCompuesto_Campos)
        Me.relationFK_CodigoBarrasCompuesto_Lineas_CodigoBarrasCompuesto_Cabecera = New Global.System.Data.DataRelation("FK_CodigoBarrasCompuesto_Lineas_CodigoBarrasCompuesto_Cabecera", New Global.System.Data.DataColumn() {Me.tableCodigoBarrasCompuesto_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableCodigoBarrasCompuesto_Lineas.CodBarrasCompuestoColumn}, false)
        Me.Relations.Add(Me.relationFK_CodigoBarrasCompuesto_Lineas_CodigoBarrasCompuesto_Cabecera)
    End Sub

    Public Delegate Sub CodigoBarrasCompuesto_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As CodigoBarrasCompuesto_CabeceraRowChangeEvent)

    Public Delegate Sub CodigoBarrasCompuesto_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As CodigoBarrasCompuesto_LineasRowChangeEvent)

    Public Delegate Sub CodigoBarrasCompuesto_CamposRowChangeEventHandler(ByVal sender As Object, ByVal e As CodigoBarrasCompuesto_CamposRowChangeEvent)

    Partial Public Class CodigoBarrasCompuesto_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of CodigoBarrasCompuesto_CabeceraRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnEncriptar As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CodigoBarrasCompuesto_Cabecera"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property EncriptarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncriptar
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CodigoBarrasCompuesto_CabeceraRow
            Get
                Return CType(Me.Rows(index),CodigoBarrasCompuesto_CabeceraRow)
            End Get
        End Property

        Public Event CodigoBarrasCompuesto_CabeceraRowChanging As CodigoBarrasCompuesto_CabeceraRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_CabeceraRowChanged As CodigoBarrasCompuesto_CabeceraRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_CabeceraRowDeleting As CodigoBarrasCompuesto_CabeceraRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_CabeceraRowDeleted As CodigoBarrasCompuesto_CabeceraRowChangeEventHandler

        Public Overloads Sub AddCodigoBarrasCompuesto_CabeceraRow(ByVal row As CodigoBarrasCompuesto_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCodigoBarrasCompuesto_CabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Encriptar As Boolean) As CodigoBarrasCompuesto_CabeceraRow
            Dim rowCodigoBarrasCompuesto_CabeceraRow As CodigoBarrasCompuesto_CabeceraRow = CType(Me.NewRow,CodigoBarrasCompuesto_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Encriptar}
            rowCodigoBarrasCompuesto_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCodigoBarrasCompuesto_CabeceraRow)
            Return rowCodigoBarrasCompuesto_CabeceraRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CodigoBarrasCompuesto_CabeceraDataTable = CType(MyBase.Clone,CodigoBarrasCompuesto_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodigoBarrasCompuesto_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnEncriptar = MyBase.Columns("Encriptar")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnEncriptar = New Global.System.Data.DataColumn("Encriptar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEncriptar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewCodigoBarrasCompuesto_CabeceraRow() As CodigoBarrasCompuesto_CabeceraRow
            Return CType(Me.NewRow,CodigoBarrasCompuesto_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodigoBarrasCompuesto_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodigoBarrasCompuesto_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CodigoBarrasCompuesto_CabeceraRowChanged(Me, New CodigoBarrasCompuesto_CabeceraRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CodigoBarrasCompuesto_CabeceraRowChanging(Me, New CodigoBarrasCompuesto_CabeceraRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CodigoBarrasCompuesto_CabeceraRowDeleted(Me, New CodigoBarrasCompuesto_CabeceraRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CodigoBarrasCompuesto_CabeceraRowDeleting(Me, New CodigoBarrasCompuesto_CabeceraRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveCodigoBarrasCompuesto_CabeceraRow(ByVal row As CodigoBarrasCompuesto_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CodigoBarrasCompuesto_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tableCodigoBarrasCompuesto_Cabecera As CodigoBarrasCompuesto_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodigoBarrasCompuesto_Cabecera = CType(Me.Table,CodigoBarrasCompuesto_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'CodigoBarrasCompuesto_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Cabecera.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableCodigoBarrasCompuesto_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'CodigoBarrasCompuesto_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableCodigoBarrasCompuesto_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Encriptar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Cabecera.EncriptarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Encriptar' in table 'CodigoBarrasCompuesto_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Cabecera.EncriptarColumn) = value
            End Set
        End Property

        Public Function IsEncriptarNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Cabecera.EncriptarColumn)
        End Function

        Public Sub SetEncriptarNull()
            Me(Me.tableCodigoBarrasCompuesto_Cabecera.EncriptarColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class CodigoBarrasCompuesto_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CodigoBarrasCompuesto_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CodigoBarrasCompuesto_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CodigoBarrasCompuesto_CabeceraRow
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

    Partial Public Class CodigoBarrasCompuesto_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of CodigoBarrasCompuesto_LineasRow)
        Private columnCodBarrasCompuesto As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnTipo As Global.System.Data.DataColumn
        Private columnCodigoCampo As Global.System.Data.DataColumn
        Private columnTexto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CodigoBarrasCompuesto_Lineas"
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

        Public ReadOnly Property CodBarrasCompuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBarrasCompuesto
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property CodigoCampoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCampo
            End Get
        End Property

        Public ReadOnly Property TextoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CodigoBarrasCompuesto_LineasRow
            Get
                Return CType(Me.Rows(index),CodigoBarrasCompuesto_LineasRow)
            End Get
        End Property

        Public Event CodigoBarrasCompuesto_LineasRowChanging As CodigoBarrasCompuesto_LineasRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_LineasRowChanged As CodigoBarrasCompuesto_LineasRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_LineasRowDeleting As CodigoBarrasCompuesto_LineasRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_LineasRowDeleted As CodigoBarrasCompuesto_LineasRowChangeEventHandler

        Public Overloads Sub AddCodigoBarrasCompuesto_LineasRow(ByVal row As CodigoBarrasCompuesto_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCodigoBarrasCompuesto_LineasRow(ByVal CodBarrasCompuesto As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal CodigoCampo As Decimal, ByVal Texto As String) As CodigoBarrasCompuesto_LineasRow
            Dim rowCodigoBarrasCompuesto_LineasRow As CodigoBarrasCompuesto_LineasRow = CType(Me.NewRow,CodigoBarrasCompuesto_LineasRow)
            Dim columnValuesArray() As Object = New Object() {CodBarrasCompuesto, Linea, Tipo, CodigoCampo, Texto}
            rowCodigoBarrasCompuesto_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCodigoBarrasCompuesto_LineasRow)
            Return rowCodigoBarrasCompuesto_LineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CodigoBarrasCompuesto_LineasDataTable = CType(MyBase.Clone,CodigoBarrasCompuesto_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodigoBarrasCompuesto_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodBarrasCompuesto = MyBase.Columns("CodBarrasCompuesto")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCodigoCampo = MyBase.Columns("CodigoCampo")
            Me.columnTexto = MyBase.Columns("Texto")
        End Sub

        Private Sub InitClass()
            Me.columnCodBarrasCompuesto = New Global.System.Data.DataColumn("CodBarrasCompuesto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBarrasCompuesto)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCodigoCampo = New Global.System.Data.DataColumn("CodigoCampo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCampo)
            Me.columnTexto = New Global.System.Data.DataColumn("Texto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodBarrasCompuesto, Me.columnLinea}, true))
            Me.columnCodBarrasCompuesto.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewCodigoBarrasCompuesto_LineasRow() As CodigoBarrasCompuesto_LineasRow
            Return CType(Me.NewRow,CodigoBarrasCompuesto_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodigoBarrasCompuesto_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodigoBarrasCompuesto_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CodigoBarrasCompuesto_LineasRowChanged(Me, New CodigoBarrasCompuesto_LineasRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CodigoBarrasCompuesto_LineasRowChanging(Me, New CodigoBarrasCompuesto_LineasRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CodigoBarrasCompuesto_LineasRowDeleted(Me, New CodigoBarrasCompuesto_LineasRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CodigoBarrasCompuesto_LineasRowDeleting(Me, New CodigoBarrasCompuesto_LineasRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_LineasRow), e.Action))
        End Sub

        Public Sub RemoveCodigoBarrasCompuesto_LineasRow(ByVal row As CodigoBarrasCompuesto_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CodigoBarrasCompuesto_LineasRow
        Inherits Global.System.Data.DataRow
        Private tableCodigoBarrasCompuesto_Lineas As CodigoBarrasCompuesto_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodigoBarrasCompuesto_Lineas = CType(Me.Table,CodigoBarrasCompuesto_LineasDataTable)
        End Sub

        Public Property CodBarrasCompuesto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Lineas.CodBarrasCompuestoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodBarrasCompuesto' in table 'CodigoBarrasCompuesto_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Lineas.CodBarrasCompuestoColumn) = value
            End Set
        End Property

        Public Function IsCodBarrasCompuestoNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Lineas.CodBarrasCompuestoColumn)
        End Function

        Public Sub SetCodBarrasCompuestoNull()
            Me(Me.tableCodigoBarrasCompuesto_Lineas.CodBarrasCompuestoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'CodigoBarrasCompuesto_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableCodigoBarrasCompuesto_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Lineas.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'CodigoBarrasCompuesto_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Lineas.TipoColumn) = value
            End Set
        End Property

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Lineas.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableCodigoBarrasCompuesto_Lineas.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property CodigoCampo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Lineas.CodigoCampoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCampo' in table 'CodigoBarrasCompuesto_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Lineas.CodigoCampoColumn) = value
            End Set
        End Property

        Public Function IsCodigoCampoNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Lineas.CodigoCampoColumn)
        End Function

        Public Sub SetCodigoCampoNull()
            Me(Me.tableCodigoBarrasCompuesto_Lineas.CodigoCampoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Texto() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Lineas.TextoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto' in table 'CodigoBarrasCompuesto_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Lineas.TextoColumn) = value
            End Set
        End Property

        Public Function IsTextoNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Lineas.TextoColumn)
        End Function

        Public Sub SetTextoNull()
            Me(Me.tableCodigoBarrasCompuesto_Lineas.TextoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class CodigoBarrasCompuesto_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CodigoBarrasCompuesto_LineasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CodigoBarrasCompuesto_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CodigoBarrasCompuesto_LineasRow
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

    Partial Public Class CodigoBarrasCompuesto_CamposDataTable
        Inherits Global.System.Data.TypedTableBase(Of CodigoBarrasCompuesto_CamposRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CodigoBarrasCompuesto_Campos"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As CodigoBarrasCompuesto_CamposRow
            Get
                Return CType(Me.Rows(index),CodigoBarrasCompuesto_CamposRow)
            End Get
        End Property

        Public Event CodigoBarrasCompuesto_CamposRowChanging As CodigoBarrasCompuesto_CamposRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_CamposRowChanged As CodigoBarrasCompuesto_CamposRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_CamposRowDeleting As CodigoBarrasCompuesto_CamposRowChangeEventHandler

        Public Event CodigoBarrasCompuesto_CamposRowDeleted As CodigoBarrasCompuesto_CamposRowChangeEventHandler

        Public Overloads Sub AddCodigoBarrasCompuesto_CamposRow(ByVal row As CodigoBarrasCompuesto_CamposRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCodigoBarrasCompuesto_CamposRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As CodigoBarrasCompuesto_CamposRow
            Dim rowCodigoBarrasCompuesto_CamposRow As CodigoBarrasCompuesto_CamposRow = CType(Me.NewRow,CodigoBarrasCompuesto_CamposRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowCodigoBarrasCompuesto_CamposRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCodigoBarrasCompuesto_CamposRow)
            Return rowCodigoBarrasCompuesto_CamposRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CodigoBarrasCompuesto_CamposDataTable = CType(MyBase.Clone,CodigoBarrasCompuesto_CamposDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodigoBarrasCompuesto_CamposDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewCodigoBarrasCompuesto_CamposRow() As CodigoBarrasCompuesto_CamposRow
            Return CType(Me.NewRow,CodigoBarrasCompuesto_CamposRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodigoBarrasCompuesto_CamposRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodigoBarrasCompuesto_CamposRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CodigoBarrasCompuesto_CamposRowChanged(Me, New CodigoBarrasCompuesto_CamposRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_CamposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CodigoBarrasCompuesto_CamposRowChanging(Me, New CodigoBarrasCompuesto_CamposRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_CamposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CodigoBarrasCompuesto_CamposRowDeleted(Me, New CodigoBarrasCompuesto_CamposRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_CamposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CodigoBarrasCompuesto_CamposRowDeleting(Me, New CodigoBarrasCompuesto_CamposRowChangeEvent(CType(e.Row,CodigoBarrasCompuesto_CamposRow), e.Action))
        End Sub

        Public Sub RemoveCodigoBarrasCompuesto_CamposRow(ByVal row As CodigoBarrasCompuesto_CamposRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CodigoBarrasCompuesto_CamposRow
        Inherits Global.System.Data.DataRow
        Private tableCodigoBarrasCompuesto_Campos As CodigoBarrasCompuesto_CamposDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCodigoBarrasCompuesto_Campos = CType(Me.Table,CodigoBarrasCompuesto_CamposDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Campos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'CodigoBarrasCompuesto_Campos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Campos.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Campos.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableCodigoBarrasCompuesto_Campos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCodigoBarrasCompuesto_Campos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'CodigoBarrasCompuesto_Campos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCodigoBarrasCompuesto_Campos.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableCodigoBarrasCompuesto_Campos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableCodigoBarrasCompuesto_Campos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class CodigoBarrasCompuesto_CamposRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CodigoBarrasCompuesto_CamposRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CodigoBarrasCompuesto_CamposRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CodigoBarrasCompuesto_CamposRow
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
