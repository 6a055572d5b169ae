Option Strict Off
Option Explicit On

' Typed DataSet DsSalones: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsSalones
    Inherits Global.System.Data.DataSet

    Private tableSalones As SalonesDataTable

    Private tableSalonesTipoPrecio As SalonesTipoPrecioDataTable

    Private tableSalonesPlusApertura As SalonesPlusAperturaDataTable

    Private tableSalonesAperturaPax As SalonesAperturaPaxDataTable

    Private tableSalonesNiveles As SalonesNivelesDataTable

    Private tableSalonesRangoMesas As SalonesRangoMesasDataTable

    Private relationFK_SalonesTipoPrecio_Salones As Global.System.Data.DataRelation

    Private relationFK_SalonesPlusApertura_Salones As Global.System.Data.DataRelation

    Private relationFK_SalonesAperturaPax_Salones As Global.System.Data.DataRelation

    Private relationFK_SalonesNiveles_Salones As Global.System.Data.DataRelation

    Private relationFK_SalonesRangoMesas_Salones As Global.System.Data.DataRelation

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
    Public ReadOnly Property Salones() As SalonesDataTable
        Get
            Return Me.tableSalones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalonesTipoPrecio() As SalonesTipoPrecioDataTable
        Get
            Return Me.tableSalonesTipoPrecio
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalonesPlusApertura() As SalonesPlusAperturaDataTable
        Get
            Return Me.tableSalonesPlusApertura
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalonesAperturaPax() As SalonesAperturaPaxDataTable
        Get
            Return Me.tableSalonesAperturaPax
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalonesNiveles() As SalonesNivelesDataTable
        Get
            Return Me.tableSalonesNiveles
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalonesRangoMesas() As SalonesRangoMesasDataTable
        Get
            Return Me.tableSalonesRangoMesas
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
        Dim cln As DsSalones = CType(MyBase.Clone,DsSalones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSalones = CType(MyBase.Tables("Salones"),SalonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalones) Is Nothing) Then
                Me.tableSalones.InitVars
            End If
        End If
        Me.tableSalonesTipoPrecio = CType(MyBase.Tables("SalonesTipoPrecio"),SalonesTipoPrecioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalonesTipoPrecio) Is Nothing) Then
                Me.tableSalonesTipoPrecio.InitVars
            End If
        End If
        Me.tableSalonesPlusApertura = CType(MyBase.Tables("SalonesPlusApertura"),SalonesPlusAperturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalonesPlusApertura) Is Nothing) Then
                Me.tableSalonesPlusApertura.InitVars
            End If
        End If
        Me.tableSalonesAperturaPax = CType(MyBase.Tables("SalonesAperturaPax"),SalonesAperturaPaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalonesAperturaPax) Is Nothing) Then
                Me.tableSalonesAperturaPax.InitVars
            End If
        End If
        Me.tableSalonesNiveles = CType(MyBase.Tables("SalonesNiveles"),SalonesNivelesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalonesNiveles) Is Nothing) Then
                Me.tableSalonesNiveles.InitVars
            End If
        End If
        Me.tableSalonesRangoMesas = CType(MyBase.Tables("SalonesRangoMesas"),SalonesRangoMesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalonesRangoMesas) Is Nothing) Then
                Me.tableSalonesRangoMesas.InitVars
            End If
        End If
        Me.relationFK_SalonesTipoPrecio_Salones = Me.Relations("FK_SalonesTipoPrecio_Salones")
        Me.relationFK_SalonesPlusApertura_Salones = Me.Relations("FK_SalonesPlusApertura_Salones")
        Me.relationFK_SalonesAperturaPax_Salones = Me.Relations("FK_SalonesAperturaPax_Salones")
        Me.relationFK_SalonesNiveles_Salones = Me.Relations("FK_SalonesNiveles_Salones")
        Me.relationFK_SalonesRangoMesas_Salones = Me.Relations("FK_SalonesRangoMesas_Salones")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSalones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSalones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSalones = New SalonesDataTable()
        MyBase.Tables.Add(Me.tableSalones)
        Me.tableSalonesTipoPrecio = New SalonesTipoPrecioDataTable()
        MyBase.Tables.Add(Me.tableSalonesTipoPrecio)
        Me.tableSalonesPlusApertura = New SalonesPlusAperturaDataTable()
        MyBase.Tables.Add(Me.tableSalonesPlusApertura)
        Me.tableSalonesAperturaPax = New SalonesAperturaPaxDataTable()
        MyBase.Tables.Add(Me.tableSalonesAperturaPax)
        Me.tableSalonesNiveles = New SalonesNivelesDataTable()
        MyBase.Tables.Add(Me.tableSalonesNiveles)
        Me.tableSalonesRangoMesas = New SalonesRangoMesasDataTable()
        MyBase.Tables.Add(Me.tableSalonesRangoMesas)
        Me.relationFK_SalonesTipoPrecio_Salones = New Global.System.Data.DataRelation("FK_SalonesTipoPrecio_Salones", New Global.System.Data.DataColumn() {Me.tableSalones.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableSalonesTipoPrecio.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SalonesTipoPrecio_Salones)
        Me.relationFK_SalonesPlusApertura_Salones = New Global.System.Data.DataRelation("FK_SalonesPlusApertura_Salones", New Global.System.Data.DataColumn() {Me.tableSalones.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableSalonesPlusApertura.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SalonesPlusApertura_Salones)
        Me.relationFK_SalonesAperturaPax_Salones = New Global.System.Data.DataRelation("FK_SalonesAperturaPax_Salones", New Global.System.Data.DataColumn() {Me.tableSalones.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableSalonesAperturaPax.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SalonesAperturaPax_Salones)
        Me.relationFK_SalonesNiveles_Salones = New Global.System.Data.DataRelation("FK_SalonesNiveles_Salones", New Global.System.Data.DataColumn() {Me.tableSalones.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableSalonesNiveles.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SalonesNiveles_Salones)
        Me.relationFK_SalonesRangoMesas_Salones = New Global.System.Data.DataRelation("FK_SalonesRangoMesas_Salones", New Global.System.Data.DataColumn() {Me.tableSalones.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableSalonesRangoMesas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_SalonesRangoMesas_Salones)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub SalonesRowChangeEventHandler(ByVal sender As Object, ByVal e As SalonesRowChangeEvent)

    Public Delegate Sub SalonesTipoPrecioRowChangeEventHandler(ByVal sender As Object, ByVal e As SalonesTipoPrecioRowChangeEvent)

    Public Delegate Sub SalonesPlusAperturaRowChangeEventHandler(ByVal sender As Object, ByVal e As SalonesPlusAperturaRowChangeEvent)

    Public Delegate Sub SalonesAperturaPaxRowChangeEventHandler(ByVal sender As Object, ByVal e As SalonesAperturaPaxRowChangeEvent)

    Public Delegate Sub SalonesNivelesRowChangeEventHandler(ByVal sender As Object, ByVal e As SalonesNivelesRowChangeEvent)

    Public Delegate Sub SalonesRangoMesasRowChangeEventHandler(ByVal sender As Object, ByVal e As SalonesRangoMesasRowChangeEvent)

    Partial Public Class SalonesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalonesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnMesa_Inicial As Global.System.Data.DataColumn

        Private columnMesa_Final As Global.System.Data.DataColumn

        Private columnPedir_Comensales As Global.System.Data.DataColumn

        Private columnRecargo As Global.System.Data.DataColumn

        Private columnEntrada_Por_Neveles As Global.System.Data.DataColumn

        Private columnVisualizacion_Por_Niveles As Global.System.Data.DataColumn

        Private columnUsar_Solo_Mesas_Rango As Global.System.Data.DataColumn

        Private columnObligatorio_EntrarComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Salones"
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

        Public ReadOnly Property Mesa_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa_Inicial
            End Get
        End Property

        Public ReadOnly Property Mesa_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa_Final
            End Get
        End Property

        Public ReadOnly Property Pedir_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Comensales
            End Get
        End Property

        Public ReadOnly Property RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo
            End Get
        End Property

        Public ReadOnly Property Entrada_Por_NevelesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada_Por_Neveles
            End Get
        End Property

        Public ReadOnly Property Visualizacion_Por_NivelesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizacion_Por_Niveles
            End Get
        End Property

        Public ReadOnly Property Usar_Solo_Mesas_RangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsar_Solo_Mesas_Rango
            End Get
        End Property

        Public ReadOnly Property Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatorio_EntrarComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SalonesRow
            Get
                Return CType(Me.Rows(index),SalonesRow)
            End Get
        End Property

        Public Event SalonesRowChanging As SalonesRowChangeEventHandler

        Public Event SalonesRowChanged As SalonesRowChangeEventHandler

        Public Event SalonesRowDeleting As SalonesRowChangeEventHandler

        Public Event SalonesRowDeleted As SalonesRowChangeEventHandler

        Public Overloads Sub AddSalonesRow(ByVal row As SalonesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSalonesRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Mesa_Inicial As Decimal, ByVal Mesa_Final As Decimal, ByVal Pedir_Comensales As Decimal, ByVal Recargo As Decimal, ByVal Entrada_Por_Neveles As Boolean, ByVal Visualizacion_Por_Niveles As Boolean, ByVal Usar_Solo_Mesas_Rango As Boolean, ByVal Obligatorio_EntrarComensales As Boolean) As SalonesRow
            Dim rowSalonesRow As SalonesRow = CType(Me.NewRow,SalonesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Mesa_Inicial, Mesa_Final, Pedir_Comensales, Recargo, Entrada_Por_Neveles, Visualizacion_Por_Niveles, Usar_Solo_Mesas_Rango, Obligatorio_EntrarComensales}
            rowSalonesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalonesRow)
            Return rowSalonesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As SalonesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),SalonesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalonesDataTable = CType(MyBase.Clone,SalonesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalonesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnMesa_Inicial = MyBase.Columns("Mesa_Inicial")
            Me.columnMesa_Final = MyBase.Columns("Mesa_Final")
            Me.columnPedir_Comensales = MyBase.Columns("Pedir_Comensales")
            Me.columnRecargo = MyBase.Columns("Recargo")
            Me.columnEntrada_Por_Neveles = MyBase.Columns("Entrada_Por_Neveles")
            Me.columnVisualizacion_Por_Niveles = MyBase.Columns("Visualizacion_Por_Niveles")
            Me.columnUsar_Solo_Mesas_Rango = MyBase.Columns("Usar_Solo_Mesas_Rango")
            Me.columnObligatorio_EntrarComensales = MyBase.Columns("Obligatorio_EntrarComensales")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnMesa_Inicial = New Global.System.Data.DataColumn("Mesa_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa_Inicial)
            Me.columnMesa_Final = New Global.System.Data.DataColumn("Mesa_Final", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa_Final)
            Me.columnPedir_Comensales = New Global.System.Data.DataColumn("Pedir_Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedir_Comensales)
            Me.columnRecargo = New Global.System.Data.DataColumn("Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo)
            Me.columnEntrada_Por_Neveles = New Global.System.Data.DataColumn("Entrada_Por_Neveles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrada_Por_Neveles)
            Me.columnVisualizacion_Por_Niveles = New Global.System.Data.DataColumn("Visualizacion_Por_Niveles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisualizacion_Por_Niveles)
            Me.columnUsar_Solo_Mesas_Rango = New Global.System.Data.DataColumn("Usar_Solo_Mesas_Rango", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsar_Solo_Mesas_Rango)
            Me.columnObligatorio_EntrarComensales = New Global.System.Data.DataColumn("Obligatorio_EntrarComensales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatorio_EntrarComensales)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewSalonesRow() As SalonesRow
            Return CType(Me.NewRow,SalonesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalonesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalonesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalonesRowChanged(Me, New SalonesRowChangeEvent(CType(e.Row,SalonesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalonesRowChanging(Me, New SalonesRowChangeEvent(CType(e.Row,SalonesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SalonesRowDeleted(Me, New SalonesRowChangeEvent(CType(e.Row,SalonesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SalonesRowDeleting(Me, New SalonesRowChangeEvent(CType(e.Row,SalonesRow), e.Action))
        End Sub

        Public Sub RemoveSalonesRow(ByVal row As SalonesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SalonesRow
        Inherits Global.System.Data.DataRow

        Private tableSalones As SalonesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalones = CType(Me.Table,SalonesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.DescripcionColumn) = value
            End Set
        End Property

        Public Property Mesa_Inicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Mesa_InicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa_Inicial' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Mesa_InicialColumn) = value
            End Set
        End Property

        Public Property Mesa_Final() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Mesa_FinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa_Final' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Mesa_FinalColumn) = value
            End Set
        End Property

        Public Property Pedir_Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Pedir_ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Comensales' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Pedir_ComensalesColumn) = value
            End Set
        End Property

        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalones.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.RecargoColumn) = value
            End Set
        End Property

        Public Property Entrada_Por_Neveles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Entrada_Por_NevelesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada_Por_Neveles' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Entrada_Por_NevelesColumn) = value
            End Set
        End Property

        Public Property Visualizacion_Por_Niveles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Visualizacion_Por_NivelesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizacion_Por_Niveles' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Visualizacion_Por_NivelesColumn) = value
            End Set
        End Property

        Public Property Usar_Solo_Mesas_Rango() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Usar_Solo_Mesas_RangoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usar_Solo_Mesas_Rango' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Usar_Solo_Mesas_RangoColumn) = value
            End Set
        End Property

        Public Property Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalones.Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatorio_EntrarComensales' in table 'Salones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalones.Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSalones.DescripcionColumn)
        End Function
    End Class

    Public Class SalonesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SalonesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SalonesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SalonesRow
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
    Partial Public Class SalonesTipoPrecioDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalonesTipoPrecioRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnTipo_Precio As Global.System.Data.DataColumn

        Private columnHora_Feliz As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SalonesTipoPrecio"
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

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Feliz
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SalonesTipoPrecioRow
            Get
                Return CType(Me.Rows(index),SalonesTipoPrecioRow)
            End Get
        End Property

        Public Event SalonesTipoPrecioRowChanging As SalonesTipoPrecioRowChangeEventHandler

        Public Event SalonesTipoPrecioRowChanged As SalonesTipoPrecioRowChangeEventHandler

        Public Event SalonesTipoPrecioRowDeleting As SalonesTipoPrecioRowChangeEventHandler

        Public Event SalonesTipoPrecioRowDeleted As SalonesTipoPrecioRowChangeEventHandler

        Public Overloads Sub AddSalonesTipoPrecioRow(ByVal row As SalonesTipoPrecioRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSalonesTipoPrecioRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Tipo_Precio As Decimal, ByVal Hora_Feliz As Boolean) As SalonesTipoPrecioRow
            Dim rowSalonesTipoPrecioRow As SalonesTipoPrecioRow = CType(Me.NewRow,SalonesTipoPrecioRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Turno, Tipo_Precio, Hora_Feliz}
            rowSalonesTipoPrecioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalonesTipoPrecioRow)
            Return rowSalonesTipoPrecioRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As SalonesTipoPrecioRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),SalonesTipoPrecioRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalonesTipoPrecioDataTable = CType(MyBase.Clone,SalonesTipoPrecioDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalonesTipoPrecioDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnHora_Feliz = MyBase.Columns("Hora_Feliz")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnHora_Feliz = New Global.System.Data.DataColumn("Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Feliz)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewSalonesTipoPrecioRow() As SalonesTipoPrecioRow
            Return CType(Me.NewRow,SalonesTipoPrecioRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalonesTipoPrecioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalonesTipoPrecioRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalonesTipoPrecioRowChanged(Me, New SalonesTipoPrecioRowChangeEvent(CType(e.Row,SalonesTipoPrecioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalonesTipoPrecioRowChanging(Me, New SalonesTipoPrecioRowChangeEvent(CType(e.Row,SalonesTipoPrecioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SalonesTipoPrecioRowDeleted(Me, New SalonesTipoPrecioRowChangeEvent(CType(e.Row,SalonesTipoPrecioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SalonesTipoPrecioRowDeleting(Me, New SalonesTipoPrecioRowChangeEvent(CType(e.Row,SalonesTipoPrecioRow), e.Action))
        End Sub

        Public Sub RemoveSalonesTipoPrecioRow(ByVal row As SalonesTipoPrecioRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SalonesTipoPrecioRow
        Inherits Global.System.Data.DataRow

        Private tableSalonesTipoPrecio As SalonesTipoPrecioDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalonesTipoPrecio = CType(Me.Table,SalonesTipoPrecioDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesTipoPrecio.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SalonesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesTipoPrecio.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesTipoPrecio.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'SalonesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesTipoPrecio.LineaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesTipoPrecio.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'SalonesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesTipoPrecio.TurnoColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesTipoPrecio.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'SalonesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesTipoPrecio.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalonesTipoPrecio.Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Feliz' in table 'SalonesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesTipoPrecio.Hora_FelizColumn) = value
            End Set
        End Property

        Public Function IsTurnoNull() As Boolean
            Return Me.IsNull(Me.tableSalonesTipoPrecio.TurnoColumn)
        End Function

        Public Sub SetTurnoNull()
            Me(Me.tableSalonesTipoPrecio.TurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableSalonesTipoPrecio.Tipo_PrecioColumn)
        End Function

        Public Sub SetTipo_PrecioNull()
            Me(Me.tableSalonesTipoPrecio.Tipo_PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHora_FelizNull() As Boolean
            Return Me.IsNull(Me.tableSalonesTipoPrecio.Hora_FelizColumn)
        End Function

        Public Sub SetHora_FelizNull()
            Me(Me.tableSalonesTipoPrecio.Hora_FelizColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class SalonesTipoPrecioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SalonesTipoPrecioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SalonesTipoPrecioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SalonesTipoPrecioRow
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

    Partial Public Class SalonesPlusAperturaDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalonesPlusAperturaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnAplicar_Precio_Turno As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SalonesPlusApertura"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Aplicar_Precio_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio_Turno
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SalonesPlusAperturaRow
            Get
                Return CType(Me.Rows(index),SalonesPlusAperturaRow)
            End Get
        End Property

        Public Event SalonesPlusAperturaRowChanging As SalonesPlusAperturaRowChangeEventHandler

        Public Event SalonesPlusAperturaRowChanged As SalonesPlusAperturaRowChangeEventHandler

        Public Event SalonesPlusAperturaRowDeleting As SalonesPlusAperturaRowChangeEventHandler

        Public Event SalonesPlusAperturaRowDeleted As SalonesPlusAperturaRowChangeEventHandler

        Public Overloads Sub AddSalonesPlusAperturaRow(ByVal row As SalonesPlusAperturaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSalonesPlusAperturaRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Aplicar_Precio_Turno As Boolean) As SalonesPlusAperturaRow
            Dim rowSalonesPlusAperturaRow As SalonesPlusAperturaRow = CType(Me.NewRow,SalonesPlusAperturaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, Unidades, Precio, Aplicar_Precio_Turno}
            rowSalonesPlusAperturaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalonesPlusAperturaRow)
            Return rowSalonesPlusAperturaRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As SalonesPlusAperturaRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),SalonesPlusAperturaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalonesPlusAperturaDataTable = CType(MyBase.Clone,SalonesPlusAperturaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalonesPlusAperturaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnAplicar_Precio_Turno = MyBase.Columns("Aplicar_Precio_Turno")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnAplicar_Precio_Turno = New Global.System.Data.DataColumn("Aplicar_Precio_Turno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Precio_Turno)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewSalonesPlusAperturaRow() As SalonesPlusAperturaRow
            Return CType(Me.NewRow,SalonesPlusAperturaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalonesPlusAperturaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalonesPlusAperturaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalonesPlusAperturaRowChanged(Me, New SalonesPlusAperturaRowChangeEvent(CType(e.Row,SalonesPlusAperturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalonesPlusAperturaRowChanging(Me, New SalonesPlusAperturaRowChangeEvent(CType(e.Row,SalonesPlusAperturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SalonesPlusAperturaRowDeleted(Me, New SalonesPlusAperturaRowChangeEvent(CType(e.Row,SalonesPlusAperturaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SalonesPlusAperturaRowDeleting(Me, New SalonesPlusAperturaRowChangeEvent(CType(e.Row,SalonesPlusAperturaRow), e.Action))
        End Sub

        Public Sub RemoveSalonesPlusAperturaRow(ByVal row As SalonesPlusAperturaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SalonesPlusAperturaRow
        Inherits Global.System.Data.DataRow

        Private tableSalonesPlusApertura As SalonesPlusAperturaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalonesPlusApertura = CType(Me.Table,SalonesPlusAperturaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesPlusApertura.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SalonesPlusApertura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesPlusApertura.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesPlusApertura.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'SalonesPlusApertura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesPlusApertura.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesPlusApertura.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'SalonesPlusApertura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesPlusApertura.ArticuloColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesPlusApertura.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'SalonesPlusApertura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesPlusApertura.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesPlusApertura.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'SalonesPlusApertura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesPlusApertura.PrecioColumn) = value
            End Set
        End Property

        Public Property Aplicar_Precio_Turno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalonesPlusApertura.Aplicar_Precio_TurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Precio_Turno' in table 'SalonesPlusApertura' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesPlusApertura.Aplicar_Precio_TurnoColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableSalonesPlusApertura.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableSalonesPlusApertura.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableSalonesPlusApertura.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableSalonesPlusApertura.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableSalonesPlusApertura.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableSalonesPlusApertura.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAplicar_Precio_TurnoNull() As Boolean
            Return Me.IsNull(Me.tableSalonesPlusApertura.Aplicar_Precio_TurnoColumn)
        End Function

        Public Sub SetAplicar_Precio_TurnoNull()
            Me(Me.tableSalonesPlusApertura.Aplicar_Precio_TurnoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class SalonesPlusAperturaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SalonesPlusAperturaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SalonesPlusAperturaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SalonesPlusAperturaRow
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

    Partial Public Class SalonesAperturaPaxDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalonesAperturaPaxRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnAplicar_Precio_Turno As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SalonesAperturaPax"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property Aplicar_Precio_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Precio_Turno
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SalonesAperturaPaxRow
            Get
                Return CType(Me.Rows(index),SalonesAperturaPaxRow)
            End Get
        End Property

        Public Event SalonesAperturaPaxRowChanging As SalonesAperturaPaxRowChangeEventHandler

        Public Event SalonesAperturaPaxRowChanged As SalonesAperturaPaxRowChangeEventHandler

        Public Event SalonesAperturaPaxRowDeleting As SalonesAperturaPaxRowChangeEventHandler

        Public Event SalonesAperturaPaxRowDeleted As SalonesAperturaPaxRowChangeEventHandler

        Public Overloads Sub AddSalonesAperturaPaxRow(ByVal row As SalonesAperturaPaxRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSalonesAperturaPaxRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Aplicar_Precio_Turno As Boolean) As SalonesAperturaPaxRow
            Dim rowSalonesAperturaPaxRow As SalonesAperturaPaxRow = CType(Me.NewRow,SalonesAperturaPaxRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, Unidades, Precio, Aplicar_Precio_Turno}
            rowSalonesAperturaPaxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalonesAperturaPaxRow)
            Return rowSalonesAperturaPaxRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As SalonesAperturaPaxRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),SalonesAperturaPaxRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalonesAperturaPaxDataTable = CType(MyBase.Clone,SalonesAperturaPaxDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalonesAperturaPaxDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnAplicar_Precio_Turno = MyBase.Columns("Aplicar_Precio_Turno")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnAplicar_Precio_Turno = New Global.System.Data.DataColumn("Aplicar_Precio_Turno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicar_Precio_Turno)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewSalonesAperturaPaxRow() As SalonesAperturaPaxRow
            Return CType(Me.NewRow,SalonesAperturaPaxRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalonesAperturaPaxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalonesAperturaPaxRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalonesAperturaPaxRowChanged(Me, New SalonesAperturaPaxRowChangeEvent(CType(e.Row,SalonesAperturaPaxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalonesAperturaPaxRowChanging(Me, New SalonesAperturaPaxRowChangeEvent(CType(e.Row,SalonesAperturaPaxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SalonesAperturaPaxRowDeleted(Me, New SalonesAperturaPaxRowChangeEvent(CType(e.Row,SalonesAperturaPaxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SalonesAperturaPaxRowDeleting(Me, New SalonesAperturaPaxRowChangeEvent(CType(e.Row,SalonesAperturaPaxRow), e.Action))
        End Sub

        Public Sub RemoveSalonesAperturaPaxRow(ByVal row As SalonesAperturaPaxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SalonesAperturaPaxRow
        Inherits Global.System.Data.DataRow

        Private tableSalonesAperturaPax As SalonesAperturaPaxDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalonesAperturaPax = CType(Me.Table,SalonesAperturaPaxDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesAperturaPax.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SalonesAperturaPax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesAperturaPax.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesAperturaPax.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'SalonesAperturaPax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesAperturaPax.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesAperturaPax.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'SalonesAperturaPax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesAperturaPax.ArticuloColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesAperturaPax.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'SalonesAperturaPax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesAperturaPax.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesAperturaPax.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'SalonesAperturaPax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesAperturaPax.PrecioColumn) = value
            End Set
        End Property

        Public Property Aplicar_Precio_Turno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSalonesAperturaPax.Aplicar_Precio_TurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Precio_Turno' in table 'SalonesAperturaPax' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesAperturaPax.Aplicar_Precio_TurnoColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableSalonesAperturaPax.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableSalonesAperturaPax.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableSalonesAperturaPax.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableSalonesAperturaPax.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableSalonesAperturaPax.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableSalonesAperturaPax.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAplicar_Precio_TurnoNull() As Boolean
            Return Me.IsNull(Me.tableSalonesAperturaPax.Aplicar_Precio_TurnoColumn)
        End Function

        Public Sub SetAplicar_Precio_TurnoNull()
            Me(Me.tableSalonesAperturaPax.Aplicar_Precio_TurnoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class SalonesAperturaPaxRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SalonesAperturaPaxRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SalonesAperturaPaxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SalonesAperturaPaxRow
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

    Partial Public Class SalonesNivelesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalonesNivelesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnNivel As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SalonesNiveles"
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

        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As SalonesNivelesRow
            Get
                Return CType(Me.Rows(index),SalonesNivelesRow)
            End Get
        End Property

        Public Event SalonesNivelesRowChanging As SalonesNivelesRowChangeEventHandler

        Public Event SalonesNivelesRowChanged As SalonesNivelesRowChangeEventHandler

        Public Event SalonesNivelesRowDeleting As SalonesNivelesRowChangeEventHandler

        Public Event SalonesNivelesRowDeleted As SalonesNivelesRowChangeEventHandler

        Public Overloads Sub AddSalonesNivelesRow(ByVal row As SalonesNivelesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSalonesNivelesRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Nivel As Decimal, ByVal Descripcion As String) As SalonesNivelesRow
            Dim rowSalonesNivelesRow As SalonesNivelesRow = CType(Me.NewRow,SalonesNivelesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Nivel, Descripcion}
            rowSalonesNivelesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalonesNivelesRow)
            Return rowSalonesNivelesRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As SalonesNivelesRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),SalonesNivelesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalonesNivelesDataTable = CType(MyBase.Clone,SalonesNivelesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalonesNivelesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNivel = MyBase.Columns("Nivel")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNivel = New Global.System.Data.DataColumn("Nivel", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivel)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewSalonesNivelesRow() As SalonesNivelesRow
            Return CType(Me.NewRow,SalonesNivelesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalonesNivelesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalonesNivelesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalonesNivelesRowChanged(Me, New SalonesNivelesRowChangeEvent(CType(e.Row,SalonesNivelesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalonesNivelesRowChanging(Me, New SalonesNivelesRowChangeEvent(CType(e.Row,SalonesNivelesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SalonesNivelesRowDeleted(Me, New SalonesNivelesRowChangeEvent(CType(e.Row,SalonesNivelesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SalonesNivelesRowDeleting(Me, New SalonesNivelesRowChangeEvent(CType(e.Row,SalonesNivelesRow), e.Action))
        End Sub

        Public Sub RemoveSalonesNivelesRow(ByVal row As SalonesNivelesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SalonesNivelesRow
        Inherits Global.System.Data.DataRow

        Private tableSalonesNiveles As SalonesNivelesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalonesNiveles = CType(Me.Table,SalonesNivelesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesNiveles.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SalonesNiveles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesNiveles.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesNiveles.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'SalonesNiveles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesNiveles.LineaColumn) = value
            End Set
        End Property

        Public Property Nivel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesNiveles.NivelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nivel' in table 'SalonesNiveles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesNiveles.NivelColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalonesNiveles.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'SalonesNiveles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesNiveles.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsNivelNull() As Boolean
            Return Me.IsNull(Me.tableSalonesNiveles.NivelColumn)
        End Function

        Public Sub SetNivelNull()
            Me(Me.tableSalonesNiveles.NivelColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSalonesNiveles.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableSalonesNiveles.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class SalonesNivelesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SalonesNivelesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SalonesNivelesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SalonesNivelesRow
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

    Partial Public Class SalonesRangoMesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalonesRangoMesasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SalonesRangoMesas"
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

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SalonesRangoMesasRow
            Get
                Return CType(Me.Rows(index),SalonesRangoMesasRow)
            End Get
        End Property

        Public Event SalonesRangoMesasRowChanging As SalonesRangoMesasRowChangeEventHandler

        Public Event SalonesRangoMesasRowChanged As SalonesRangoMesasRowChangeEventHandler

        Public Event SalonesRangoMesasRowDeleting As SalonesRangoMesasRowChangeEventHandler

        Public Event SalonesRangoMesasRowDeleted As SalonesRangoMesasRowChangeEventHandler

        Public Overloads Sub AddSalonesRangoMesasRow(ByVal row As SalonesRangoMesasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSalonesRangoMesasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Mesa As Decimal) As SalonesRangoMesasRow
            Dim rowSalonesRangoMesasRow As SalonesRangoMesasRow = CType(Me.NewRow,SalonesRangoMesasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Mesa}
            rowSalonesRangoMesasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalonesRangoMesasRow)
            Return rowSalonesRangoMesasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As SalonesRangoMesasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),SalonesRangoMesasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalonesRangoMesasDataTable = CType(MyBase.Clone,SalonesRangoMesasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalonesRangoMesasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnMesa = MyBase.Columns("Mesa")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewSalonesRangoMesasRow() As SalonesRangoMesasRow
            Return CType(Me.NewRow,SalonesRangoMesasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalonesRangoMesasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalonesRangoMesasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SalonesRangoMesasRowChanged(Me, New SalonesRangoMesasRowChangeEvent(CType(e.Row,SalonesRangoMesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SalonesRangoMesasRowChanging(Me, New SalonesRangoMesasRowChangeEvent(CType(e.Row,SalonesRangoMesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SalonesRangoMesasRowDeleted(Me, New SalonesRangoMesasRowChangeEvent(CType(e.Row,SalonesRangoMesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SalonesRangoMesasRowDeleting(Me, New SalonesRangoMesasRowChangeEvent(CType(e.Row,SalonesRangoMesasRow), e.Action))
        End Sub

        Public Sub RemoveSalonesRangoMesasRow(ByVal row As SalonesRangoMesasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SalonesRangoMesasRow
        Inherits Global.System.Data.DataRow

        Private tableSalonesRangoMesas As SalonesRangoMesasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalonesRangoMesas = CType(Me.Table,SalonesRangoMesasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesRangoMesas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SalonesRangoMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesRangoMesas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesRangoMesas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'SalonesRangoMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesRangoMesas.LineaColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalonesRangoMesas.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'SalonesRangoMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalonesRangoMesas.MesaColumn) = value
            End Set
        End Property

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableSalonesRangoMesas.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableSalonesRangoMesas.MesaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class SalonesRangoMesasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SalonesRangoMesasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SalonesRangoMesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SalonesRangoMesasRow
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
