Option Strict Off
Option Explicit On

' Typed DataSet DsPerfilFastFood: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPerfilFastFood
    Inherits Global.System.Data.DataSet

    Private tablePerfil_FastFood_Lineas As Perfil_FastFood_LineasDataTable
    Private tablePerfil_FastFood_Cabecera As Perfil_FastFood_CabeceraDataTable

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
    Public ReadOnly Property Perfil_FastFood_Lineas() As Perfil_FastFood_LineasDataTable
        Get
            Return Me.tablePerfil_FastFood_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Perfil_FastFood_Cabecera() As Perfil_FastFood_CabeceraDataTable
        Get
            Return Me.tablePerfil_FastFood_Cabecera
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
        Dim cln As DsPerfilFastFood = CType(MyBase.Clone,DsPerfilFastFood)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePerfil_FastFood_Lineas = CType(MyBase.Tables("Perfil_FastFood_Lineas"),Perfil_FastFood_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfil_FastFood_Lineas) Is Nothing) Then
                Me.tablePerfil_FastFood_Lineas.InitVars
            End If
        End If
        Me.tablePerfil_FastFood_Cabecera = CType(MyBase.Tables("Perfil_FastFood_Cabecera"),Perfil_FastFood_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfil_FastFood_Cabecera) Is Nothing) Then
                Me.tablePerfil_FastFood_Cabecera.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPerfilFastFood"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilFastFood.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePerfil_FastFood_Lineas = New Perfil_FastFood_LineasDataTable()
        MyBase.Tables.Add(Me.tablePerfil_FastFood_Lineas)
        Me.tablePerfil_FastFood_Cabecera = New Perfil_FastFood_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePerfil_FastFood_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Perfil_FastFood_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Perfil_FastFood_LineasRowChangeEvent)

    Partial Public Class Perfil_FastFood_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfil_FastFood_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCod_articulo As Global.System.Data.DataColumn

        Private columnEs_fijo As Global.System.Data.DataColumn

        Private columnValor_unitario As Global.System.Data.DataColumn

        Private columnImporte_base As Global.System.Data.DataColumn

        Private columnImporte_adicional As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Perfil_FastFood_Lineas"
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

        Public ReadOnly Property Cod_articuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_articulo
            End Get
        End Property

        Public ReadOnly Property Es_fijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_fijo
            End Get
        End Property

        Public ReadOnly Property Valor_unitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor_unitario
            End Get
        End Property

        Public ReadOnly Property Importe_baseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_base
            End Get
        End Property

        Public ReadOnly Property Importe_adicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_adicional
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Perfil_FastFood_LineasRow
            Get
                Return CType(Me.Rows(index),Perfil_FastFood_LineasRow)
            End Get
        End Property

        Public Event Perfil_FastFood_LineasRowChanging As Perfil_FastFood_LineasRowChangeEventHandler

        Public Event Perfil_FastFood_LineasRowChanged As Perfil_FastFood_LineasRowChangeEventHandler

        Public Event Perfil_FastFood_LineasRowDeleting As Perfil_FastFood_LineasRowChangeEventHandler

        Public Event Perfil_FastFood_LineasRowDeleted As Perfil_FastFood_LineasRowChangeEventHandler

        Public Overloads Sub AddPerfil_FastFood_LineasRow(ByVal row As Perfil_FastFood_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerfil_FastFood_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Cod_articulo As Decimal, ByVal Es_fijo As Boolean, ByVal Valor_unitario As Decimal, ByVal Importe_base As Decimal, ByVal Importe_adicional As Decimal) As Perfil_FastFood_LineasRow
            Dim rowPerfil_FastFood_LineasRow As Perfil_FastFood_LineasRow = CType(Me.NewRow,Perfil_FastFood_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Cod_articulo, Es_fijo, Valor_unitario, Importe_base, Importe_adicional}
            rowPerfil_FastFood_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfil_FastFood_LineasRow)
            Return rowPerfil_FastFood_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Perfil_FastFood_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Perfil_FastFood_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfil_FastFood_LineasDataTable = CType(MyBase.Clone,Perfil_FastFood_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfil_FastFood_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_articulo = MyBase.Columns("Cod_articulo")
            Me.columnEs_fijo = MyBase.Columns("Es_fijo")
            Me.columnValor_unitario = MyBase.Columns("Valor_unitario")
            Me.columnImporte_base = MyBase.Columns("Importe_base")
            Me.columnImporte_adicional = MyBase.Columns("Importe_adicional")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_articulo = New Global.System.Data.DataColumn("Cod_articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_articulo)
            Me.columnEs_fijo = New Global.System.Data.DataColumn("Es_fijo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_fijo)
            Me.columnValor_unitario = New Global.System.Data.DataColumn("Valor_unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor_unitario)
            Me.columnImporte_base = New Global.System.Data.DataColumn("Importe_base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_base)
            Me.columnImporte_adicional = New Global.System.Data.DataColumn("Importe_adicional", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_adicional)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPerfil_FastFood_LineasRow() As Perfil_FastFood_LineasRow
            Return CType(Me.NewRow,Perfil_FastFood_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfil_FastFood_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfil_FastFood_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Perfil_FastFood_LineasRowChanged(Me, New Perfil_FastFood_LineasRowChangeEvent(CType(e.Row,Perfil_FastFood_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Perfil_FastFood_LineasRowChanging(Me, New Perfil_FastFood_LineasRowChangeEvent(CType(e.Row,Perfil_FastFood_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Perfil_FastFood_LineasRowDeleted(Me, New Perfil_FastFood_LineasRowChangeEvent(CType(e.Row,Perfil_FastFood_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Perfil_FastFood_LineasRowDeleting(Me, New Perfil_FastFood_LineasRowChangeEvent(CType(e.Row,Perfil_FastFood_LineasRow), e.Action))
        End Sub

        Public Sub RemovePerfil_FastFood_LineasRow(ByVal row As Perfil_FastFood_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Perfil_FastFood_LineasRow
        Inherits Global.System.Data.DataRow

        Private tablePerfil_FastFood_Lineas As Perfil_FastFood_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_FastFood_Lineas = CType(Me.Table,Perfil_FastFood_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Perfil_FastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Perfil_FastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Lineas.Cod_articuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_articulo' in table 'Perfil_FastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Lineas.Cod_articuloColumn) = value
            End Set
        End Property

        Public Property Es_fijo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Lineas.Es_fijoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_fijo' in table 'Perfil_FastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Lineas.Es_fijoColumn) = value
            End Set
        End Property

        Public Property Valor_unitario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Lineas.Valor_unitarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor_unitario' in table 'Perfil_FastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Lineas.Valor_unitarioColumn) = value
            End Set
        End Property

        Public Property Importe_base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Lineas.Importe_baseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_base' in table 'Perfil_FastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Lineas.Importe_baseColumn) = value
            End Set
        End Property

        Public Property Importe_adicional() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Lineas.Importe_adicionalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_adicional' in table 'Perfil_FastFood_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Lineas.Importe_adicionalColumn) = value
            End Set
        End Property

        Public Function IsCod_articuloNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_FastFood_Lineas.Cod_articuloColumn)
        End Function
    End Class

    Public Class Perfil_FastFood_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Perfil_FastFood_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Perfil_FastFood_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Perfil_FastFood_LineasRow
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
    Public Delegate Sub Perfil_FastFood_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Perfil_FastFood_CabeceraRowChangeEvent)

    Partial Public Class Perfil_FastFood_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Perfil_FastFood_CabeceraRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Perfil_FastFood_Cabecera"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Perfil_FastFood_CabeceraRow
            Get
                Return CType(Me.Rows(index),Perfil_FastFood_CabeceraRow)
            End Get
        End Property

        Public Event Perfil_FastFood_CabeceraRowChanging As Perfil_FastFood_CabeceraRowChangeEventHandler

        Public Event Perfil_FastFood_CabeceraRowChanged As Perfil_FastFood_CabeceraRowChangeEventHandler

        Public Event Perfil_FastFood_CabeceraRowDeleting As Perfil_FastFood_CabeceraRowChangeEventHandler

        Public Event Perfil_FastFood_CabeceraRowDeleted As Perfil_FastFood_CabeceraRowChangeEventHandler

        Public Overloads Sub AddPerfil_FastFood_CabeceraRow(ByVal row As Perfil_FastFood_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerfil_FastFood_CabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Perfil_FastFood_CabeceraRow
            Dim rowPerfil_FastFood_CabeceraRow As Perfil_FastFood_CabeceraRow = CType(Me.NewRow,Perfil_FastFood_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowPerfil_FastFood_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfil_FastFood_CabeceraRow)
            Return rowPerfil_FastFood_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Perfil_FastFood_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Perfil_FastFood_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Perfil_FastFood_CabeceraDataTable = CType(MyBase.Clone,Perfil_FastFood_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Perfil_FastFood_CabeceraDataTable()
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

        Public Function NewPerfil_FastFood_CabeceraRow() As Perfil_FastFood_CabeceraRow
            Return CType(Me.NewRow,Perfil_FastFood_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Perfil_FastFood_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Perfil_FastFood_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Perfil_FastFood_CabeceraRowChanged(Me, New Perfil_FastFood_CabeceraRowChangeEvent(CType(e.Row,Perfil_FastFood_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Perfil_FastFood_CabeceraRowChanging(Me, New Perfil_FastFood_CabeceraRowChangeEvent(CType(e.Row,Perfil_FastFood_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Perfil_FastFood_CabeceraRowDeleted(Me, New Perfil_FastFood_CabeceraRowChangeEvent(CType(e.Row,Perfil_FastFood_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Perfil_FastFood_CabeceraRowDeleting(Me, New Perfil_FastFood_CabeceraRowChangeEvent(CType(e.Row,Perfil_FastFood_CabeceraRow), e.Action))
        End Sub

        Public Sub RemovePerfil_FastFood_CabeceraRow(ByVal row As Perfil_FastFood_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Perfil_FastFood_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tablePerfil_FastFood_Cabecera As Perfil_FastFood_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfil_FastFood_Cabecera = CType(Me.Table,Perfil_FastFood_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Perfil_FastFood_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_FastFood_Cabecera.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tablePerfil_FastFood_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfil_FastFood_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Perfil_FastFood_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfil_FastFood_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePerfil_FastFood_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePerfil_FastFood_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Perfil_FastFood_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Perfil_FastFood_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Perfil_FastFood_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Perfil_FastFood_CabeceraRow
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
