Option Strict Off
Option Explicit On

' Typed DataSet DsBalanzasAutoventa: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsBalanzasAutoventa
    Inherits Global.System.Data.DataSet

    Private tableBalanzasAutoventa As BalanzasAutoventaDataTable

    Private tableBalanzasAutoventa_Lineas As BalanzasAutoventa_LineasDataTable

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
    Public ReadOnly Property BalanzasAutoventa() As BalanzasAutoventaDataTable
        Get
            Return Me.tableBalanzasAutoventa
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BalanzasAutoventa_Lineas() As BalanzasAutoventa_LineasDataTable
        Get
            Return Me.tableBalanzasAutoventa_Lineas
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
        Dim cln As DsBalanzasAutoventa = CType(MyBase.Clone,DsBalanzasAutoventa)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBalanzasAutoventa = CType(MyBase.Tables("BalanzasAutoventa"),BalanzasAutoventaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalanzasAutoventa) Is Nothing) Then
                Me.tableBalanzasAutoventa.InitVars
            End If
        End If
        Me.tableBalanzasAutoventa_Lineas = CType(MyBase.Tables("BalanzasAutoventa_Lineas"),BalanzasAutoventa_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBalanzasAutoventa_Lineas) Is Nothing) Then
                Me.tableBalanzasAutoventa_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsBalanzasAutoventa"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsBalanzasAutoventa.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBalanzasAutoventa = New BalanzasAutoventaDataTable()
        MyBase.Tables.Add(Me.tableBalanzasAutoventa)
        Me.tableBalanzasAutoventa_Lineas = New BalanzasAutoventa_LineasDataTable()
        MyBase.Tables.Add(Me.tableBalanzasAutoventa_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub BalanzasAutoventaRowChangeEventHandler(ByVal sender As Object, ByVal e As BalanzasAutoventaRowChangeEvent)

    Public Delegate Sub BalanzasAutoventa_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As BalanzasAutoventa_LineasRowChangeEvent)

    Partial Public Class BalanzasAutoventaDataTable
        Inherits Global.System.Data.TypedTableBase(Of BalanzasAutoventaRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodigo_Perfil As Global.System.Data.DataColumn

        Private columnDescripcion_Perfil As Global.System.Data.DataColumn

        Private columnTipo_Precio As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Activacion As Global.System.Data.DataColumn

        Private columnDigito_Final_Activacion As Global.System.Data.DataColumn

        Private columnCadena_Activacion As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Unidades As Global.System.Data.DataColumn

        Private columnDigito_Final_Unidades As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Articulo As Global.System.Data.DataColumn

        Private columnDigito_Final_Articulos As Global.System.Data.DataColumn

        Private columnDigito_Inicial_Importe As Global.System.Data.DataColumn

        Private columnDigito_Final_Importe As Global.System.Data.DataColumn

        Private columnImpresora As Global.System.Data.DataColumn

        Private columnEAN_13 As Global.System.Data.DataColumn

        Private columnAltoImagen As Global.System.Data.DataColumn

        Private columnAnchoImagen As Global.System.Data.DataColumn

        Private columnTipoVisualizacion As Global.System.Data.DataColumn

        Private columnConVisor As Global.System.Data.DataColumn

        Private columnDiseno_Etiquetas As Global.System.Data.DataColumn

        Private columnPassWord As Global.System.Data.DataColumn

        Private columnOpcion_Salir As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BalanzasAutoventa"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Codigo_PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Perfil
            End Get
        End Property

        Public ReadOnly Property Descripcion_PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Perfil
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Activacion
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Activacion
            End Get
        End Property

        Public ReadOnly Property Cadena_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena_Activacion
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Unidades
            End Get
        End Property

        Public ReadOnly Property Digito_Final_UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Unidades
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Articulo
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Articulos
            End Get
        End Property

        Public ReadOnly Property Digito_Inicial_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Inicial_Importe
            End Get
        End Property

        Public ReadOnly Property Digito_Final_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigito_Final_Importe
            End Get
        End Property

        Public ReadOnly Property ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora
            End Get
        End Property

        Public ReadOnly Property EAN_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEAN_13
            End Get
        End Property

        Public ReadOnly Property AltoImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltoImagen
            End Get
        End Property

        Public ReadOnly Property AnchoImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnchoImagen
            End Get
        End Property

        Public ReadOnly Property TipoVisualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoVisualizacion
            End Get
        End Property

        Public ReadOnly Property ConVisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConVisor
            End Get
        End Property

        Public ReadOnly Property Diseno_EtiquetasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Etiquetas
            End Get
        End Property

        Public ReadOnly Property PassWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord
            End Get
        End Property

        Public ReadOnly Property Opcion_SalirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Salir
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BalanzasAutoventaRow
            Get
                Return CType(Me.Rows(index),BalanzasAutoventaRow)
            End Get
        End Property

        Public Event BalanzasAutoventaRowChanging As BalanzasAutoventaRowChangeEventHandler

        Public Event BalanzasAutoventaRowChanged As BalanzasAutoventaRowChangeEventHandler

        Public Event BalanzasAutoventaRowDeleting As BalanzasAutoventaRowChangeEventHandler

        Public Event BalanzasAutoventaRowDeleted As BalanzasAutoventaRowChangeEventHandler

        Public Overloads Sub AddBalanzasAutoventaRow(ByVal row As BalanzasAutoventaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBalanzasAutoventaRow(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Codigo_Perfil As Decimal, ByVal Descripcion_Perfil As String, ByVal Tipo_Precio As Decimal, ByVal Digito_Inicial_Activacion As Decimal, ByVal Digito_Final_Activacion As Decimal, ByVal Cadena_Activacion As String, ByVal Digito_Inicial_Unidades As Decimal, ByVal Digito_Final_Unidades As Decimal, ByVal Digito_Inicial_Articulo As Decimal, ByVal Digito_Final_Articulos As Decimal, ByVal Digito_Inicial_Importe As Decimal, ByVal Digito_Final_Importe As Decimal, ByVal Impresora As Decimal, ByVal EAN_13 As Boolean, ByVal AltoImagen As Decimal, ByVal AnchoImagen As Decimal, ByVal TipoVisualizacion As Decimal, ByVal ConVisor As Boolean, ByVal Diseno_Etiquetas As String, ByVal PassWord As String, ByVal Opcion_Salir As Decimal) As BalanzasAutoventaRow
            Dim rowBalanzasAutoventaRow As BalanzasAutoventaRow = CType(Me.NewRow,BalanzasAutoventaRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Descripcion, Codigo_Perfil, Descripcion_Perfil, Tipo_Precio, Digito_Inicial_Activacion, Digito_Final_Activacion, Cadena_Activacion, Digito_Inicial_Unidades, Digito_Final_Unidades, Digito_Inicial_Articulo, Digito_Final_Articulos, Digito_Inicial_Importe, Digito_Final_Importe, Impresora, EAN_13, AltoImagen, AnchoImagen, TipoVisualizacion, ConVisor, Diseno_Etiquetas, PassWord, Opcion_Salir}
            rowBalanzasAutoventaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBalanzasAutoventaRow)
            Return rowBalanzasAutoventaRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As BalanzasAutoventaRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),BalanzasAutoventaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BalanzasAutoventaDataTable = CType(MyBase.Clone,BalanzasAutoventaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BalanzasAutoventaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigo_Perfil = MyBase.Columns("Codigo_Perfil")
            Me.columnDescripcion_Perfil = MyBase.Columns("Descripcion_Perfil")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnDigito_Inicial_Activacion = MyBase.Columns("Digito_Inicial_Activacion")
            Me.columnDigito_Final_Activacion = MyBase.Columns("Digito_Final_Activacion")
            Me.columnCadena_Activacion = MyBase.Columns("Cadena_Activacion")
            Me.columnDigito_Inicial_Unidades = MyBase.Columns("Digito_Inicial_Unidades")
            Me.columnDigito_Final_Unidades = MyBase.Columns("Digito_Final_Unidades")
            Me.columnDigito_Inicial_Articulo = MyBase.Columns("Digito_Inicial_Articulo")
            Me.columnDigito_Final_Articulos = MyBase.Columns("Digito_Final_Articulos")
            Me.columnDigito_Inicial_Importe = MyBase.Columns("Digito_Inicial_Importe")
            Me.columnDigito_Final_Importe = MyBase.Columns("Digito_Final_Importe")
            Me.columnImpresora = MyBase.Columns("Impresora")
            Me.columnEAN_13 = MyBase.Columns("EAN_13")
            Me.columnAltoImagen = MyBase.Columns("AltoImagen")
            Me.columnAnchoImagen = MyBase.Columns("AnchoImagen")
            Me.columnTipoVisualizacion = MyBase.Columns("TipoVisualizacion")
            Me.columnConVisor = MyBase.Columns("ConVisor")
            Me.columnDiseno_Etiquetas = MyBase.Columns("Diseno_Etiquetas")
            Me.columnPassWord = MyBase.Columns("PassWord")
            Me.columnOpcion_Salir = MyBase.Columns("Opcion_Salir")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigo_Perfil = New Global.System.Data.DataColumn("Codigo_Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Perfil)
            Me.columnDescripcion_Perfil = New Global.System.Data.DataColumn("Descripcion_Perfil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Perfil)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnDigito_Inicial_Activacion = New Global.System.Data.DataColumn("Digito_Inicial_Activacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Activacion)
            Me.columnDigito_Final_Activacion = New Global.System.Data.DataColumn("Digito_Final_Activacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Activacion)
            Me.columnCadena_Activacion = New Global.System.Data.DataColumn("Cadena_Activacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena_Activacion)
            Me.columnDigito_Inicial_Unidades = New Global.System.Data.DataColumn("Digito_Inicial_Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Unidades)
            Me.columnDigito_Final_Unidades = New Global.System.Data.DataColumn("Digito_Final_Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Unidades)
            Me.columnDigito_Inicial_Articulo = New Global.System.Data.DataColumn("Digito_Inicial_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Articulo)
            Me.columnDigito_Final_Articulos = New Global.System.Data.DataColumn("Digito_Final_Articulos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Articulos)
            Me.columnDigito_Inicial_Importe = New Global.System.Data.DataColumn("Digito_Inicial_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Inicial_Importe)
            Me.columnDigito_Final_Importe = New Global.System.Data.DataColumn("Digito_Final_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigito_Final_Importe)
            Me.columnImpresora = New Global.System.Data.DataColumn("Impresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora)
            Me.columnEAN_13 = New Global.System.Data.DataColumn("EAN_13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEAN_13)
            Me.columnAltoImagen = New Global.System.Data.DataColumn("AltoImagen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltoImagen)
            Me.columnAnchoImagen = New Global.System.Data.DataColumn("AnchoImagen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnchoImagen)
            Me.columnTipoVisualizacion = New Global.System.Data.DataColumn("TipoVisualizacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoVisualizacion)
            Me.columnConVisor = New Global.System.Data.DataColumn("ConVisor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConVisor)
            Me.columnDiseno_Etiquetas = New Global.System.Data.DataColumn("Diseno_Etiquetas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_Etiquetas)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnOpcion_Salir = New Global.System.Data.DataColumn("Opcion_Salir", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Salir)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewBalanzasAutoventaRow() As BalanzasAutoventaRow
            Return CType(Me.NewRow,BalanzasAutoventaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BalanzasAutoventaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BalanzasAutoventaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BalanzasAutoventaRowChanged(Me, New BalanzasAutoventaRowChangeEvent(CType(e.Row,BalanzasAutoventaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BalanzasAutoventaRowChanging(Me, New BalanzasAutoventaRowChangeEvent(CType(e.Row,BalanzasAutoventaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BalanzasAutoventaRowDeleted(Me, New BalanzasAutoventaRowChangeEvent(CType(e.Row,BalanzasAutoventaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BalanzasAutoventaRowDeleting(Me, New BalanzasAutoventaRowChangeEvent(CType(e.Row,BalanzasAutoventaRow), e.Action))
        End Sub

        Public Sub RemoveBalanzasAutoventaRow(ByVal row As BalanzasAutoventaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BalanzasAutoventaRow
        Inherits Global.System.Data.DataRow

        Private tableBalanzasAutoventa As BalanzasAutoventaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBalanzasAutoventa = CType(Me.Table,BalanzasAutoventaDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.TerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.DescripcionColumn) = value
            End Set
        End Property

        Public Property Codigo_Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Codigo_PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Perfil' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Codigo_PerfilColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Activacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Digito_Inicial_ActivacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Activacion' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Digito_Inicial_ActivacionColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Activacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Digito_Final_ActivacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Activacion' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Digito_Final_ActivacionColumn) = value
            End Set
        End Property

        Public Property Cadena_Activacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Cadena_ActivacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena_Activacion' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Cadena_ActivacionColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Digito_Inicial_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Unidades' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Digito_Inicial_UnidadesColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Digito_Final_UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Unidades' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Digito_Final_UnidadesColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Digito_Inicial_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Articulo' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Digito_Inicial_ArticuloColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Articulos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Digito_Final_ArticulosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Articulos' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Digito_Final_ArticulosColumn) = value
            End Set
        End Property

        Public Property Digito_Inicial_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Digito_Inicial_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Inicial_Importe' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Digito_Inicial_ImporteColumn) = value
            End Set
        End Property

        Public Property Digito_Final_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Digito_Final_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digito_Final_Importe' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Digito_Final_ImporteColumn) = value
            End Set
        End Property

        Public Property Impresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.ImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.ImpresoraColumn) = value
            End Set
        End Property

        Public Property EAN_13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.EAN_13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EAN_13' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.EAN_13Column) = value
            End Set
        End Property

        Public Property AltoImagen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.AltoImagenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltoImagen' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.AltoImagenColumn) = value
            End Set
        End Property

        Public Property AnchoImagen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.AnchoImagenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnchoImagen' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.AnchoImagenColumn) = value
            End Set
        End Property

        Public Property TipoVisualizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.TipoVisualizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoVisualizacion' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.TipoVisualizacionColumn) = value
            End Set
        End Property

        Public Property Diseno_Etiquetas() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Diseno_EtiquetasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Etiquetas' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Diseno_EtiquetasColumn) = value
            End Set
        End Property

        Public Property PassWord() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.PassWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.PassWordColumn) = value
            End Set
        End Property

        Public Property Opcion_Salir() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa.Opcion_SalirColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Salir' in table 'BalanzasAutoventa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa.Opcion_SalirColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableBalanzasAutoventa.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableBalanzasAutoventa.DescripcionColumn)
        End Function

        Public Function IsTipo_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableBalanzasAutoventa.Tipo_PrecioColumn)
        End Function
    End Class

    Public Class BalanzasAutoventaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BalanzasAutoventaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BalanzasAutoventaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BalanzasAutoventaRow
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

    Partial Public Class BalanzasAutoventa_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of BalanzasAutoventa_LineasRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnPosicion As Global.System.Data.DataColumn

        Private columnNumero_Identificador As Global.System.Data.DataColumn

        Private columnCodigo_Articulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BalanzasAutoventa_Lineas"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property PosicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosicion
            End Get
        End Property

        Public ReadOnly Property Numero_IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Identificador
            End Get
        End Property

        Public ReadOnly Property Codigo_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Articulo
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As BalanzasAutoventa_LineasRow
            Get
                Return CType(Me.Rows(index),BalanzasAutoventa_LineasRow)
            End Get
        End Property

        Public Event BalanzasAutoventa_LineasRowChanging As BalanzasAutoventa_LineasRowChangeEventHandler

        Public Event BalanzasAutoventa_LineasRowChanged As BalanzasAutoventa_LineasRowChangeEventHandler

        Public Event BalanzasAutoventa_LineasRowDeleting As BalanzasAutoventa_LineasRowChangeEventHandler

        Public Event BalanzasAutoventa_LineasRowDeleted As BalanzasAutoventa_LineasRowChangeEventHandler

        Public Overloads Sub AddBalanzasAutoventa_LineasRow(ByVal row As BalanzasAutoventa_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBalanzasAutoventa_LineasRow(ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Posicion As Decimal, ByVal Numero_Identificador As Decimal, ByVal Codigo_Articulo As Decimal, ByVal Descripcion As String) As BalanzasAutoventa_LineasRow
            Dim rowBalanzasAutoventa_LineasRow As BalanzasAutoventa_LineasRow = CType(Me.NewRow,BalanzasAutoventa_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Linea, Posicion, Numero_Identificador, Codigo_Articulo, Descripcion}
            rowBalanzasAutoventa_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBalanzasAutoventa_LineasRow)
            Return rowBalanzasAutoventa_LineasRow
        End Function

        Public Function FindByLineaTerminal(ByVal Linea As Decimal, ByVal Terminal As Decimal) As BalanzasAutoventa_LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, Terminal}),BalanzasAutoventa_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BalanzasAutoventa_LineasDataTable = CType(MyBase.Clone,BalanzasAutoventa_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BalanzasAutoventa_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPosicion = MyBase.Columns("Posicion")
            Me.columnNumero_Identificador = MyBase.Columns("Numero_Identificador")
            Me.columnCodigo_Articulo = MyBase.Columns("Codigo_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPosicion = New Global.System.Data.DataColumn("Posicion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosicion)
            Me.columnNumero_Identificador = New Global.System.Data.DataColumn("Numero_Identificador", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Identificador)
            Me.columnCodigo_Articulo = New Global.System.Data.DataColumn("Codigo_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnTerminal}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewBalanzasAutoventa_LineasRow() As BalanzasAutoventa_LineasRow
            Return CType(Me.NewRow,BalanzasAutoventa_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BalanzasAutoventa_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BalanzasAutoventa_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BalanzasAutoventa_LineasRowChanged(Me, New BalanzasAutoventa_LineasRowChangeEvent(CType(e.Row,BalanzasAutoventa_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BalanzasAutoventa_LineasRowChanging(Me, New BalanzasAutoventa_LineasRowChangeEvent(CType(e.Row,BalanzasAutoventa_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BalanzasAutoventa_LineasRowDeleted(Me, New BalanzasAutoventa_LineasRowChangeEvent(CType(e.Row,BalanzasAutoventa_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BalanzasAutoventa_LineasRowDeleting(Me, New BalanzasAutoventa_LineasRowChangeEvent(CType(e.Row,BalanzasAutoventa_LineasRow), e.Action))
        End Sub

        Public Sub RemoveBalanzasAutoventa_LineasRow(ByVal row As BalanzasAutoventa_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BalanzasAutoventa_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableBalanzasAutoventa_Lineas As BalanzasAutoventa_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBalanzasAutoventa_Lineas = CType(Me.Table,BalanzasAutoventa_LineasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'BalanzasAutoventa_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'BalanzasAutoventa_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Posicion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa_Lineas.PosicionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posicion' in table 'BalanzasAutoventa_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa_Lineas.PosicionColumn) = value
            End Set
        End Property

        Public Property Codigo_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa_Lineas.Codigo_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Articulo' in table 'BalanzasAutoventa_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa_Lineas.Codigo_ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableBalanzasAutoventa_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'BalanzasAutoventa_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBalanzasAutoventa_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableBalanzasAutoventa_Lineas.TerminalColumn)
        End Function

        Public Function IsPosicionNull() As Boolean
            Return Me.IsNull(Me.tableBalanzasAutoventa_Lineas.PosicionColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableBalanzasAutoventa_Lineas.DescripcionColumn)
        End Function
    End Class

    Public Class BalanzasAutoventa_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BalanzasAutoventa_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BalanzasAutoventa_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BalanzasAutoventa_LineasRow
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
