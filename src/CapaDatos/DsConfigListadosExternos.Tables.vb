Option Strict Off
Option Explicit On

' The typed DataSet DsConfigListadosExternos: the external listings (a header and the title and file name of
' each listing), as ExternalListingsConfigForm binds them through the header-to-lines relation.
Partial Public Class DsConfigListadosExternos
    Inherits Global.System.Data.DataSet

    Private tableCabecera_Listados As Cabecera_ListadosDataTable
    Private tableLineas_Listados As Lineas_ListadosDataTable
    Private relationCabecera_Listados_Lineas_Listados As Global.System.Data.DataRelation

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cabecera_Listados() As Cabecera_ListadosDataTable
        Get
            Return Me.tableCabecera_Listados
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lineas_Listados() As Lineas_ListadosDataTable
        Get
            Return Me.tableLineas_Listados
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigListadosExternos = CType(MyBase.Clone,DsConfigListadosExternos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCabecera_Listados = CType(MyBase.Tables("Cabecera_Listados"),Cabecera_ListadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCabecera_Listados) Is Nothing) Then
                Me.tableCabecera_Listados.InitVars
            End If
        End If
        Me.tableLineas_Listados = CType(MyBase.Tables("Lineas_Listados"),Lineas_ListadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLineas_Listados) Is Nothing) Then
                Me.tableLineas_Listados.InitVars
            End If
        End If
        Me.relationCabecera_Listados_Lineas_Listados = Me.Relations("Cabecera_Listados_Lineas_Listados")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigListadosExternos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigListadosExternos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCabecera_Listados = New Cabecera_ListadosDataTable()
        MyBase.Tables.Add(Me.tableCabecera_Listados)
        Me.tableLineas_Listados = New Lineas_ListadosDataTable()
        MyBase.Tables.Add(Me.tableLineas_Listados)
        Me.relationCabecera_Listados_Lineas_Listados = New Global.System.Data.DataRelation("Cabecera_Listados_Lineas_Listados", New Global.System.Data.DataColumn() {Me.tableCabecera_Listados.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableLineas_Listados.CodigoColumn}, false)
        Me.Relations.Add(Me.relationCabecera_Listados_Lineas_Listados)
    End Sub

    Public Delegate Sub Cabecera_ListadosRowChangeEventHandler(ByVal sender As Object, ByVal e As Cabecera_ListadosRowChangeEvent)

    Partial Public Class Cabecera_ListadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cabecera_ListadosRow)
        Private columnCodigo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cabecera_Listados"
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

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cabecera_ListadosRow
            Get
                Return CType(Me.Rows(index),Cabecera_ListadosRow)
            End Get
        End Property

        Public Event Cabecera_ListadosRowChanging As Cabecera_ListadosRowChangeEventHandler

        Public Event Cabecera_ListadosRowChanged As Cabecera_ListadosRowChangeEventHandler

        Public Event Cabecera_ListadosRowDeleting As Cabecera_ListadosRowChangeEventHandler

        Public Event Cabecera_ListadosRowDeleted As Cabecera_ListadosRowChangeEventHandler

        Public Overloads Sub AddCabecera_ListadosRow(ByVal row As Cabecera_ListadosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCabecera_ListadosRow(ByVal Codigo As Decimal) As Cabecera_ListadosRow
            Dim rowCabecera_ListadosRow As Cabecera_ListadosRow = CType(Me.NewRow,Cabecera_ListadosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo}
            rowCabecera_ListadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCabecera_ListadosRow)
            Return rowCabecera_ListadosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Cabecera_ListadosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Cabecera_ListadosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cabecera_ListadosDataTable = CType(MyBase.Clone,Cabecera_ListadosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cabecera_ListadosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewCabecera_ListadosRow() As Cabecera_ListadosRow
            Return CType(Me.NewRow,Cabecera_ListadosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cabecera_ListadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cabecera_ListadosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Cabecera_ListadosRowChanged(Me, New Cabecera_ListadosRowChangeEvent(CType(e.Row,Cabecera_ListadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Cabecera_ListadosRowChanging(Me, New Cabecera_ListadosRowChangeEvent(CType(e.Row,Cabecera_ListadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Cabecera_ListadosRowDeleted(Me, New Cabecera_ListadosRowChangeEvent(CType(e.Row,Cabecera_ListadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Cabecera_ListadosRowDeleting(Me, New Cabecera_ListadosRowChangeEvent(CType(e.Row,Cabecera_ListadosRow), e.Action))
        End Sub

        Public Sub RemoveCabecera_ListadosRow(ByVal row As Cabecera_ListadosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Cabecera_ListadosRow
        Inherits Global.System.Data.DataRow
        Private tableCabecera_Listados As Cabecera_ListadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCabecera_Listados = CType(Me.Table,Cabecera_ListadosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCabecera_Listados.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Cabecera_Listados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCabecera_Listados.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableCabecera_Listados.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableCabecera_Listados.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Cabecera_ListadosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Cabecera_ListadosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cabecera_ListadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Cabecera_ListadosRow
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

    Public Delegate Sub Lineas_ListadosRowChangeEventHandler(ByVal sender As Object, ByVal e As Lineas_ListadosRowChangeEvent)

    Partial Public Class Lineas_ListadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Lineas_ListadosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnTitulo_Listado As Global.System.Data.DataColumn
        Private columnNombre_Listado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Lineas_Listados"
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

        Public ReadOnly Property Titulo_ListadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitulo_Listado
            End Get
        End Property

        Public ReadOnly Property Nombre_ListadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Listado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Lineas_ListadosRow
            Get
                Return CType(Me.Rows(index),Lineas_ListadosRow)
            End Get
        End Property

        Public Event Lineas_ListadosRowChanging As Lineas_ListadosRowChangeEventHandler

        Public Event Lineas_ListadosRowChanged As Lineas_ListadosRowChangeEventHandler

        Public Event Lineas_ListadosRowDeleting As Lineas_ListadosRowChangeEventHandler

        Public Event Lineas_ListadosRowDeleted As Lineas_ListadosRowChangeEventHandler

        Public Overloads Sub AddLineas_ListadosRow(ByVal row As Lineas_ListadosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineas_ListadosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Titulo_Listado As String, ByVal Nombre_Listado As String) As Lineas_ListadosRow
            Dim rowLineas_ListadosRow As Lineas_ListadosRow = CType(Me.NewRow,Lineas_ListadosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Titulo_Listado, Nombre_Listado}
            rowLineas_ListadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineas_ListadosRow)
            Return rowLineas_ListadosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Lineas_ListadosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Lineas_ListadosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Lineas_ListadosDataTable = CType(MyBase.Clone,Lineas_ListadosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Lineas_ListadosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTitulo_Listado = MyBase.Columns("Titulo_Listado")
            Me.columnNombre_Listado = MyBase.Columns("Nombre_Listado")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTitulo_Listado = New Global.System.Data.DataColumn("Titulo_Listado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulo_Listado)
            Me.columnNombre_Listado = New Global.System.Data.DataColumn("Nombre_Listado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Listado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewLineas_ListadosRow() As Lineas_ListadosRow
            Return CType(Me.NewRow,Lineas_ListadosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Lineas_ListadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Lineas_ListadosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Lineas_ListadosRowChanged(Me, New Lineas_ListadosRowChangeEvent(CType(e.Row,Lineas_ListadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Lineas_ListadosRowChanging(Me, New Lineas_ListadosRowChangeEvent(CType(e.Row,Lineas_ListadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Lineas_ListadosRowDeleted(Me, New Lineas_ListadosRowChangeEvent(CType(e.Row,Lineas_ListadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Lineas_ListadosRowDeleting(Me, New Lineas_ListadosRowChangeEvent(CType(e.Row,Lineas_ListadosRow), e.Action))
        End Sub

        Public Sub RemoveLineas_ListadosRow(ByVal row As Lineas_ListadosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Lineas_ListadosRow
        Inherits Global.System.Data.DataRow
        Private tableLineas_Listados As Lineas_ListadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineas_Listados = CType(Me.Table,Lineas_ListadosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLineas_Listados.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Lineas_Listados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas_Listados.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableLineas_Listados.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableLineas_Listados.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLineas_Listados.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Lineas_Listados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas_Listados.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableLineas_Listados.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableLineas_Listados.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Titulo_Listado() As String
            Get
                Try 
                    Return CType(Me(Me.tableLineas_Listados.Titulo_ListadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titulo_Listado' in table 'Lineas_Listados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas_Listados.Titulo_ListadoColumn) = value
            End Set
        End Property

        Public Function IsTitulo_ListadoNull() As Boolean
            Return Me.IsNull(Me.tableLineas_Listados.Titulo_ListadoColumn)
        End Function

        Public Sub SetTitulo_ListadoNull()
            Me(Me.tableLineas_Listados.Titulo_ListadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nombre_Listado() As String
            Get
                Try 
                    Return CType(Me(Me.tableLineas_Listados.Nombre_ListadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Listado' in table 'Lineas_Listados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineas_Listados.Nombre_ListadoColumn) = value
            End Set
        End Property

        Public Function IsNombre_ListadoNull() As Boolean
            Return Me.IsNull(Me.tableLineas_Listados.Nombre_ListadoColumn)
        End Function

        Public Sub SetNombre_ListadoNull()
            Me(Me.tableLineas_Listados.Nombre_ListadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Lineas_ListadosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Lineas_ListadosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Lineas_ListadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Lineas_ListadosRow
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
