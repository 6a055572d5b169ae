Option Strict Off
Option Explicit On

' Typed DataSet DsMaxiPantallas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces, the table adapters and FormsBasicos's MaxiPantallaEditorForm use.

Partial Public Class DsMaxiPantallas
    Inherits Global.System.Data.DataSet

    Private tableMaxiPantalla_Cabecera As MaxiPantalla_CabeceraDataTable

    Private tableMaxiPantalla_PLUS As MaxiPantalla_PLUSDataTable

    Private relationFK_MaxiPantalla_PLUS_MaxiPantalla_Cabecera As Global.System.Data.DataRelation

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
    Public ReadOnly Property MaxiPantalla_Cabecera() As MaxiPantalla_CabeceraDataTable
        Get
            Return Me.tableMaxiPantalla_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MaxiPantalla_PLUS() As MaxiPantalla_PLUSDataTable
        Get
            Return Me.tableMaxiPantalla_PLUS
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
        Dim cln As DsMaxiPantallas = CType(MyBase.Clone,DsMaxiPantallas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMaxiPantalla_Cabecera = CType(MyBase.Tables("MaxiPantalla_Cabecera"),MaxiPantalla_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaxiPantalla_Cabecera) Is Nothing) Then
                Me.tableMaxiPantalla_Cabecera.InitVars
            End If
        End If
        Me.tableMaxiPantalla_PLUS = CType(MyBase.Tables("MaxiPantalla_PLUS"),MaxiPantalla_PLUSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMaxiPantalla_PLUS) Is Nothing) Then
                Me.tableMaxiPantalla_PLUS.InitVars
            End If
        End If
        Me.relationFK_MaxiPantalla_PLUS_MaxiPantalla_Cabecera = Me.Relations("FK_MaxiPantalla_PLUS_MaxiPantalla_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsMaxiPantallas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsMaxiPantallas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMaxiPantalla_Cabecera = New MaxiPantalla_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableMaxiPantalla_Cabecera)
        Me.tableMaxiPantalla_PLUS = New MaxiPantalla_PLUSDataTable()
        MyBase.Tables.Add(Me.tableMaxiPantalla_PLUS)
        Me.relationFK_MaxiPantalla_PLUS_MaxiPantalla_Cabecera = New Global.System.Data.DataRelation("FK_MaxiPantalla_PLUS_MaxiPantalla_Cabecera", New Global.System.Data.DataColumn() {Me.tableMaxiPantalla_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableMaxiPantalla_PLUS.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_MaxiPantalla_PLUS_MaxiPantalla_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub MaxiPantalla_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As MaxiPantalla_CabeceraRowChangeEvent)

    Partial Public Class MaxiPantalla_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaxiPantalla_CabeceraRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnAncho As Global.System.Data.DataColumn

        Private columnTipo_Visualizacion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MaxiPantalla_Cabecera"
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

        Public ReadOnly Property AnchoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAncho
            End Get
        End Property

        Public ReadOnly Property Tipo_VisualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Visualizacion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MaxiPantalla_CabeceraRow
            Get
                Return CType(Me.Rows(index),MaxiPantalla_CabeceraRow)
            End Get
        End Property

        Public Event MaxiPantalla_CabeceraRowChanging As MaxiPantalla_CabeceraRowChangeEventHandler

        Public Event MaxiPantalla_CabeceraRowChanged As MaxiPantalla_CabeceraRowChangeEventHandler

        Public Event MaxiPantalla_CabeceraRowDeleting As MaxiPantalla_CabeceraRowChangeEventHandler

        Public Event MaxiPantalla_CabeceraRowDeleted As MaxiPantalla_CabeceraRowChangeEventHandler

        Public Overloads Sub AddMaxiPantalla_CabeceraRow(ByVal row As MaxiPantalla_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByCodigo(ByVal Codigo As Decimal) As MaxiPantalla_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),MaxiPantalla_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaxiPantalla_CabeceraDataTable = CType(MyBase.Clone,MaxiPantalla_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaxiPantalla_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnAncho = MyBase.Columns("Ancho")
            Me.columnTipo_Visualizacion = MyBase.Columns("Tipo_Visualizacion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnAncho = New Global.System.Data.DataColumn("Ancho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAncho)
            Me.columnTipo_Visualizacion = New Global.System.Data.DataColumn("Tipo_Visualizacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Visualizacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewMaxiPantalla_CabeceraRow() As MaxiPantalla_CabeceraRow
            Return CType(Me.NewRow,MaxiPantalla_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaxiPantalla_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaxiPantalla_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaxiPantalla_CabeceraRowChanged(Me, New MaxiPantalla_CabeceraRowChangeEvent(CType(e.Row,MaxiPantalla_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaxiPantalla_CabeceraRowChanging(Me, New MaxiPantalla_CabeceraRowChangeEvent(CType(e.Row,MaxiPantalla_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaxiPantalla_CabeceraRowDeleted(Me, New MaxiPantalla_CabeceraRowChangeEvent(CType(e.Row,MaxiPantalla_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaxiPantalla_CabeceraRowDeleting(Me, New MaxiPantalla_CabeceraRowChangeEvent(CType(e.Row,MaxiPantalla_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveMaxiPantalla_CabeceraRow(ByVal row As MaxiPantalla_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MaxiPantalla_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableMaxiPantalla_Cabecera As MaxiPantalla_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaxiPantalla_Cabecera = CType(Me.Table,MaxiPantalla_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'MaxiPantalla_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'MaxiPantalla_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Property Ancho() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_Cabecera.AnchoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ancho' in table 'MaxiPantalla_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_Cabecera.AnchoColumn) = value
            End Set
        End Property

        Public Property Tipo_Visualizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_Cabecera.Tipo_VisualizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Visualizacion' in table 'MaxiPantalla_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_Cabecera.Tipo_VisualizacionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableMaxiPantalla_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnchoNull() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_Cabecera.AnchoColumn)
        End Function

        Public Sub SetAnchoNull()
            Me(Me.tableMaxiPantalla_Cabecera.AnchoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_VisualizacionNull() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_Cabecera.Tipo_VisualizacionColumn)
        End Function

        Public Sub SetTipo_VisualizacionNull()
            Me(Me.tableMaxiPantalla_Cabecera.Tipo_VisualizacionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class MaxiPantalla_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MaxiPantalla_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MaxiPantalla_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MaxiPantalla_CabeceraRow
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

    Public Delegate Sub MaxiPantalla_PLUSRowChangeEventHandler(ByVal sender As Object, ByVal e As MaxiPantalla_PLUSRowChangeEvent)

    Partial Public Class MaxiPantalla_PLUSDataTable
        Inherits Global.System.Data.TypedTableBase(Of MaxiPantalla_PLUSRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnIndice As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnColorFondo As Global.System.Data.DataColumn

        Private columnColorLetra As Global.System.Data.DataColumn

        Private columnMaxiPantalla_Enlace As Global.System.Data.DataColumn

        Private columnTextoEnlace1 As Global.System.Data.DataColumn

        Private columnTextoEnlace2 As Global.System.Data.DataColumn

        Private columnCodigo_PLU As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MaxiPantalla_PLUS"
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

        Public ReadOnly Property IndiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property ColorFondoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorFondo
            End Get
        End Property

        Public ReadOnly Property ColorLetraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorLetra
            End Get
        End Property

        Public ReadOnly Property MaxiPantalla_EnlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxiPantalla_Enlace
            End Get
        End Property

        Public ReadOnly Property TextoEnlace1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoEnlace1
            End Get
        End Property

        Public ReadOnly Property TextoEnlace2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextoEnlace2
            End Get
        End Property

        Public ReadOnly Property Codigo_PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_PLU
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MaxiPantalla_PLUSRow
            Get
                Return CType(Me.Rows(index),MaxiPantalla_PLUSRow)
            End Get
        End Property

        Public Event MaxiPantalla_PLUSRowChanging As MaxiPantalla_PLUSRowChangeEventHandler

        Public Event MaxiPantalla_PLUSRowChanged As MaxiPantalla_PLUSRowChangeEventHandler

        Public Event MaxiPantalla_PLUSRowDeleting As MaxiPantalla_PLUSRowChangeEventHandler

        Public Event MaxiPantalla_PLUSRowDeleted As MaxiPantalla_PLUSRowChangeEventHandler

        Public Overloads Sub AddMaxiPantalla_PLUSRow(ByVal row As MaxiPantalla_PLUSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddMaxiPantalla_PLUSRow(ByVal Codigo As Decimal, ByVal Indice As Integer, ByVal Tipo As Byte, ByVal ColorFondo As Integer, ByVal ColorLetra As Integer, ByVal MaxiPantalla_Enlace As Decimal, ByVal TextoEnlace1 As String, ByVal TextoEnlace2 As String, ByVal Codigo_PLU As Decimal) As MaxiPantalla_PLUSRow
            Dim rowMaxiPantalla_PLUSRow As MaxiPantalla_PLUSRow = CType(Me.NewRow,MaxiPantalla_PLUSRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Indice, Tipo, ColorFondo, ColorLetra, MaxiPantalla_Enlace, TextoEnlace1, TextoEnlace2, Codigo_PLU}
            rowMaxiPantalla_PLUSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMaxiPantalla_PLUSRow)
            Return rowMaxiPantalla_PLUSRow
        End Function


        Public Function FindByCodigoIndice(ByVal Codigo As Decimal, ByVal Indice As Integer) As MaxiPantalla_PLUSRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Indice}),MaxiPantalla_PLUSRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MaxiPantalla_PLUSDataTable = CType(MyBase.Clone,MaxiPantalla_PLUSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MaxiPantalla_PLUSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnIndice = MyBase.Columns("Indice")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnColorFondo = MyBase.Columns("ColorFondo")
            Me.columnColorLetra = MyBase.Columns("ColorLetra")
            Me.columnMaxiPantalla_Enlace = MyBase.Columns("MaxiPantalla_Enlace")
            Me.columnTextoEnlace1 = MyBase.Columns("TextoEnlace1")
            Me.columnTextoEnlace2 = MyBase.Columns("TextoEnlace2")
            Me.columnCodigo_PLU = MyBase.Columns("Codigo_PLU")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnIndice = New Global.System.Data.DataColumn("Indice", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnColorFondo = New Global.System.Data.DataColumn("ColorFondo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorFondo)
            Me.columnColorLetra = New Global.System.Data.DataColumn("ColorLetra", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorLetra)
            Me.columnMaxiPantalla_Enlace = New Global.System.Data.DataColumn("MaxiPantalla_Enlace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxiPantalla_Enlace)
            Me.columnTextoEnlace1 = New Global.System.Data.DataColumn("TextoEnlace1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoEnlace1)
            Me.columnTextoEnlace2 = New Global.System.Data.DataColumn("TextoEnlace2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTextoEnlace2)
            Me.columnCodigo_PLU = New Global.System.Data.DataColumn("Codigo_PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_PLU)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnIndice}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnIndice.AllowDBNull = false
        End Sub

        Public Function NewMaxiPantalla_PLUSRow() As MaxiPantalla_PLUSRow
            Return CType(Me.NewRow,MaxiPantalla_PLUSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MaxiPantalla_PLUSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MaxiPantalla_PLUSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MaxiPantalla_PLUSRowChanged(Me, New MaxiPantalla_PLUSRowChangeEvent(CType(e.Row,MaxiPantalla_PLUSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MaxiPantalla_PLUSRowChanging(Me, New MaxiPantalla_PLUSRowChangeEvent(CType(e.Row,MaxiPantalla_PLUSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MaxiPantalla_PLUSRowDeleted(Me, New MaxiPantalla_PLUSRowChangeEvent(CType(e.Row,MaxiPantalla_PLUSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MaxiPantalla_PLUSRowDeleting(Me, New MaxiPantalla_PLUSRowChangeEvent(CType(e.Row,MaxiPantalla_PLUSRow), e.Action))
        End Sub

        Public Sub RemoveMaxiPantalla_PLUSRow(ByVal row As MaxiPantalla_PLUSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MaxiPantalla_PLUSRow
        Inherits Global.System.Data.DataRow

        Private tableMaxiPantalla_PLUS As MaxiPantalla_PLUSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMaxiPantalla_PLUS = CType(Me.Table,MaxiPantalla_PLUSDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.CodigoColumn) = value
            End Set
        End Property

        Public Property Indice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.IndiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.IndiceColumn) = value
            End Set
        End Property

        Public Property Tipo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.TipoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.TipoColumn) = value
            End Set
        End Property

        Public Property ColorFondo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.ColorFondoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorFondo' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.ColorFondoColumn) = value
            End Set
        End Property

        Public Property ColorLetra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.ColorLetraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorLetra' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.ColorLetraColumn) = value
            End Set
        End Property

        Public Property MaxiPantalla_Enlace() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.MaxiPantalla_EnlaceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxiPantalla_Enlace' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.MaxiPantalla_EnlaceColumn) = value
            End Set
        End Property

        Public Property TextoEnlace1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.TextoEnlace1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextoEnlace1' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.TextoEnlace1Column) = value
            End Set
        End Property

        Public Property TextoEnlace2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.TextoEnlace2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TextoEnlace2' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.TextoEnlace2Column) = value
            End Set
        End Property

        Public Property Codigo_PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMaxiPantalla_PLUS.Codigo_PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_PLU' in table 'MaxiPantalla_PLUS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMaxiPantalla_PLUS.Codigo_PLUColumn) = value
            End Set
        End Property

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_PLUS.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableMaxiPantalla_PLUS.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsColorFondoNull() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_PLUS.ColorFondoColumn)
        End Function

        Public Sub SetColorFondoNull()
            Me(Me.tableMaxiPantalla_PLUS.ColorFondoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsColorLetraNull() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_PLUS.ColorLetraColumn)
        End Function

        Public Sub SetColorLetraNull()
            Me(Me.tableMaxiPantalla_PLUS.ColorLetraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMaxiPantalla_EnlaceNull() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_PLUS.MaxiPantalla_EnlaceColumn)
        End Function

        Public Sub SetMaxiPantalla_EnlaceNull()
            Me(Me.tableMaxiPantalla_PLUS.MaxiPantalla_EnlaceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTextoEnlace1Null() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_PLUS.TextoEnlace1Column)
        End Function

        Public Sub SetTextoEnlace1Null()
            Me(Me.tableMaxiPantalla_PLUS.TextoEnlace1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTextoEnlace2Null() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_PLUS.TextoEnlace2Column)
        End Function

        Public Sub SetTextoEnlace2Null()
            Me(Me.tableMaxiPantalla_PLUS.TextoEnlace2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_PLUNull() As Boolean
            Return Me.IsNull(Me.tableMaxiPantalla_PLUS.Codigo_PLUColumn)
        End Function

        Public Sub SetCodigo_PLUNull()
            Me(Me.tableMaxiPantalla_PLUS.Codigo_PLUColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class MaxiPantalla_PLUSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MaxiPantalla_PLUSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MaxiPantalla_PLUSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MaxiPantalla_PLUSRow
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
