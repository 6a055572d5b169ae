Option Strict Off
Option Explicit On

' Typed DataSet DsConfigSDO: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigSDO
    Inherits Global.System.Data.DataSet

    Private tableConfigSDO As ConfigSDODataTable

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
    Public ReadOnly Property ConfigSDO() As ConfigSDODataTable
        Get
            Return Me.tableConfigSDO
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
        Dim cln As DsConfigSDO = CType(MyBase.Clone,DsConfigSDO)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfigSDO = CType(MyBase.Tables("ConfigSDO"),ConfigSDODataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfigSDO) Is Nothing) Then
                Me.tableConfigSDO.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigSDO"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigSDO.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfigSDO = New ConfigSDODataTable()
        MyBase.Tables.Add(Me.tableConfigSDO)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ConfigSDORowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigSDORowChangeEvent)

    Partial Public Class ConfigSDODataTable
        Inherits Global.System.Data.TypedTableBase(Of ConfigSDORow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnComandas_Nombre As Global.System.Data.DataColumn

        Private columnComandas_Direccion As Global.System.Data.DataColumn

        Private columnComandas_Zona As Global.System.Data.DataColumn

        Private columnComandas_TelFijo As Global.System.Data.DataColumn

        Private columnComandas_TelMovil As Global.System.Data.DataColumn

        Private columnComandas_HoraInicio As Global.System.Data.DataColumn

        Private columnClientes_Nombre As Global.System.Data.DataColumn

        Private columnClientes_Direccion As Global.System.Data.DataColumn

        Private columnClientes_Numero As Global.System.Data.DataColumn

        Private columnClientes_CP As Global.System.Data.DataColumn

        Private columnClientes_Poblacion As Global.System.Data.DataColumn

        Private columnClientes_TelFijo As Global.System.Data.DataColumn

        Private columnClientes_TelMovil As Global.System.Data.DataColumn

        Private columnClientes_DireccionEnvio As Global.System.Data.DataColumn

        Private columnClientes_NumeroEnvio As Global.System.Data.DataColumn

        Private columnClientes_CPEnvio As Global.System.Data.DataColumn

        Private columnClientes_PoblacionEnvio As Global.System.Data.DataColumn

        Private columnClientes_TelFijoEnvio As Global.System.Data.DataColumn

        Private columnClientes_TelMovilEnvio As Global.System.Data.DataColumn

        Private columnColum_Busqueda_Clientes_SDO As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ConfigSDO"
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

        Public ReadOnly Property Comandas_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandas_Nombre
            End Get
        End Property

        Public ReadOnly Property Comandas_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandas_Direccion
            End Get
        End Property

        Public ReadOnly Property Comandas_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandas_Zona
            End Get
        End Property

        Public ReadOnly Property Comandas_TelFijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandas_TelFijo
            End Get
        End Property

        Public ReadOnly Property Comandas_TelMovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandas_TelMovil
            End Get
        End Property

        Public ReadOnly Property Comandas_HoraInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComandas_HoraInicio
            End Get
        End Property

        Public ReadOnly Property Clientes_NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_Nombre
            End Get
        End Property

        Public ReadOnly Property Clientes_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_Direccion
            End Get
        End Property

        Public ReadOnly Property Clientes_NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_Numero
            End Get
        End Property

        Public ReadOnly Property Clientes_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_CP
            End Get
        End Property

        Public ReadOnly Property Clientes_PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_Poblacion
            End Get
        End Property

        Public ReadOnly Property Clientes_TelFijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_TelFijo
            End Get
        End Property

        Public ReadOnly Property Clientes_TelMovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_TelMovil
            End Get
        End Property

        Public ReadOnly Property Clientes_DireccionEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_DireccionEnvio
            End Get
        End Property

        Public ReadOnly Property Clientes_NumeroEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_NumeroEnvio
            End Get
        End Property

        Public ReadOnly Property Clientes_CPEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_CPEnvio
            End Get
        End Property

        Public ReadOnly Property Clientes_PoblacionEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_PoblacionEnvio
            End Get
        End Property

        Public ReadOnly Property Clientes_TelFijoEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_TelFijoEnvio
            End Get
        End Property

        Public ReadOnly Property Clientes_TelMovilEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientes_TelMovilEnvio
            End Get
        End Property

        Public ReadOnly Property Colum_Busqueda_Clientes_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColum_Busqueda_Clientes_SDO
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfigSDORow
            Get
                Return CType(Me.Rows(index),ConfigSDORow)
            End Get
        End Property

        Public Event ConfigSDORowChanging As ConfigSDORowChangeEventHandler

        Public Event ConfigSDORowChanged As ConfigSDORowChangeEventHandler

        Public Event ConfigSDORowDeleting As ConfigSDORowChangeEventHandler

        Public Event ConfigSDORowDeleted As ConfigSDORowChangeEventHandler

        Public Overloads Sub AddConfigSDORow(ByVal row As ConfigSDORow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfigSDORow(ByVal Codigo As Decimal, ByVal Comandas_Nombre As Boolean, ByVal Comandas_Direccion As Boolean, ByVal Comandas_Zona As Boolean, ByVal Comandas_TelFijo As Boolean, ByVal Comandas_TelMovil As Boolean, ByVal Comandas_HoraInicio As Boolean, ByVal Clientes_Nombre As Boolean, ByVal Clientes_Direccion As Boolean, ByVal Clientes_Numero As Boolean, ByVal Clientes_CP As Boolean, ByVal Clientes_Poblacion As Boolean, ByVal Clientes_TelFijo As Boolean, ByVal Clientes_TelMovil As Boolean, ByVal Clientes_DireccionEnvio As Boolean, ByVal Clientes_NumeroEnvio As Boolean, ByVal Clientes_CPEnvio As Boolean, ByVal Clientes_PoblacionEnvio As Boolean, ByVal Clientes_TelFijoEnvio As Boolean, ByVal Clientes_TelMovilEnvio As Boolean, ByVal Colum_Busqueda_Clientes_SDO As Decimal) As ConfigSDORow
            Dim rowConfigSDORow As ConfigSDORow = CType(Me.NewRow,ConfigSDORow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Comandas_Nombre, Comandas_Direccion, Comandas_Zona, Comandas_TelFijo, Comandas_TelMovil, Comandas_HoraInicio, Clientes_Nombre, Clientes_Direccion, Clientes_Numero, Clientes_CP, Clientes_Poblacion, Clientes_TelFijo, Clientes_TelMovil, Clientes_DireccionEnvio, Clientes_NumeroEnvio, Clientes_CPEnvio, Clientes_PoblacionEnvio, Clientes_TelFijoEnvio, Clientes_TelMovilEnvio, Colum_Busqueda_Clientes_SDO}
            rowConfigSDORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfigSDORow)
            Return rowConfigSDORow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ConfigSDORow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConfigSDORow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfigSDODataTable = CType(MyBase.Clone,ConfigSDODataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfigSDODataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnComandas_Nombre = MyBase.Columns("Comandas_Nombre")
            Me.columnComandas_Direccion = MyBase.Columns("Comandas_Direccion")
            Me.columnComandas_Zona = MyBase.Columns("Comandas_Zona")
            Me.columnComandas_TelFijo = MyBase.Columns("Comandas_TelFijo")
            Me.columnComandas_TelMovil = MyBase.Columns("Comandas_TelMovil")
            Me.columnComandas_HoraInicio = MyBase.Columns("Comandas_HoraInicio")
            Me.columnClientes_Nombre = MyBase.Columns("Clientes_Nombre")
            Me.columnClientes_Direccion = MyBase.Columns("Clientes_Direccion")
            Me.columnClientes_Numero = MyBase.Columns("Clientes_Numero")
            Me.columnClientes_CP = MyBase.Columns("Clientes_CP")
            Me.columnClientes_Poblacion = MyBase.Columns("Clientes_Poblacion")
            Me.columnClientes_TelFijo = MyBase.Columns("Clientes_TelFijo")
            Me.columnClientes_TelMovil = MyBase.Columns("Clientes_TelMovil")
            Me.columnClientes_DireccionEnvio = MyBase.Columns("Clientes_DireccionEnvio")
            Me.columnClientes_NumeroEnvio = MyBase.Columns("Clientes_NumeroEnvio")
            Me.columnClientes_CPEnvio = MyBase.Columns("Clientes_CPEnvio")
            Me.columnClientes_PoblacionEnvio = MyBase.Columns("Clientes_PoblacionEnvio")
            Me.columnClientes_TelFijoEnvio = MyBase.Columns("Clientes_TelFijoEnvio")
            Me.columnClientes_TelMovilEnvio = MyBase.Columns("Clientes_TelMovilEnvio")
            Me.columnColum_Busqueda_Clientes_SDO = MyBase.Columns("Colum_Busqueda_Clientes_SDO")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnComandas_Nombre = New Global.System.Data.DataColumn("Comandas_Nombre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandas_Nombre)
            Me.columnComandas_Direccion = New Global.System.Data.DataColumn("Comandas_Direccion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandas_Direccion)
            Me.columnComandas_Zona = New Global.System.Data.DataColumn("Comandas_Zona", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandas_Zona)
            Me.columnComandas_TelFijo = New Global.System.Data.DataColumn("Comandas_TelFijo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandas_TelFijo)
            Me.columnComandas_TelMovil = New Global.System.Data.DataColumn("Comandas_TelMovil", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandas_TelMovil)
            Me.columnComandas_HoraInicio = New Global.System.Data.DataColumn("Comandas_HoraInicio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComandas_HoraInicio)
            Me.columnClientes_Nombre = New Global.System.Data.DataColumn("Clientes_Nombre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_Nombre)
            Me.columnClientes_Direccion = New Global.System.Data.DataColumn("Clientes_Direccion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_Direccion)
            Me.columnClientes_Numero = New Global.System.Data.DataColumn("Clientes_Numero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_Numero)
            Me.columnClientes_CP = New Global.System.Data.DataColumn("Clientes_CP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_CP)
            Me.columnClientes_Poblacion = New Global.System.Data.DataColumn("Clientes_Poblacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_Poblacion)
            Me.columnClientes_TelFijo = New Global.System.Data.DataColumn("Clientes_TelFijo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_TelFijo)
            Me.columnClientes_TelMovil = New Global.System.Data.DataColumn("Clientes_TelMovil", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_TelMovil)
            Me.columnClientes_DireccionEnvio = New Global.System.Data.DataColumn("Clientes_DireccionEnvio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_DireccionEnvio)
            Me.columnClientes_NumeroEnvio = New Global.System.Data.DataColumn("Clientes_NumeroEnvio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_NumeroEnvio)
            Me.columnClientes_CPEnvio = New Global.System.Data.DataColumn("Clientes_CPEnvio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_CPEnvio)
            Me.columnClientes_PoblacionEnvio = New Global.System.Data.DataColumn("Clientes_PoblacionEnvio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_PoblacionEnvio)
            Me.columnClientes_TelFijoEnvio = New Global.System.Data.DataColumn("Clientes_TelFijoEnvio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_TelFijoEnvio)
            Me.columnClientes_TelMovilEnvio = New Global.System.Data.DataColumn("Clientes_TelMovilEnvio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientes_TelMovilEnvio)
            Me.columnColum_Busqueda_Clientes_SDO = New Global.System.Data.DataColumn("Colum_Busqueda_Clientes_SDO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColum_Busqueda_Clientes_SDO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfigSDORow() As ConfigSDORow
            Return CType(Me.NewRow,ConfigSDORow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfigSDORow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfigSDORow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConfigSDORowChanged(Me, New ConfigSDORowChangeEvent(CType(e.Row,ConfigSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConfigSDORowChanging(Me, New ConfigSDORowChangeEvent(CType(e.Row,ConfigSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConfigSDORowDeleted(Me, New ConfigSDORowChangeEvent(CType(e.Row,ConfigSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConfigSDORowDeleting(Me, New ConfigSDORowChangeEvent(CType(e.Row,ConfigSDORow), e.Action))
        End Sub

        Public Sub RemoveConfigSDORow(ByVal row As ConfigSDORow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ConfigSDORow
        Inherits Global.System.Data.DataRow

        Private tableConfigSDO As ConfigSDODataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfigSDO = CType(Me.Table,ConfigSDODataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.CodigoColumn) = value
            End Set
        End Property

        Public Property Comandas_Nombre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Comandas_NombreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comandas_Nombre' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Comandas_NombreColumn) = value
            End Set
        End Property

        Public Property Comandas_Direccion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Comandas_DireccionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comandas_Direccion' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Comandas_DireccionColumn) = value
            End Set
        End Property

        Public Property Comandas_Zona() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Comandas_ZonaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comandas_Zona' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Comandas_ZonaColumn) = value
            End Set
        End Property

        Public Property Comandas_TelFijo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Comandas_TelFijoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comandas_TelFijo' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Comandas_TelFijoColumn) = value
            End Set
        End Property

        Public Property Comandas_TelMovil() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Comandas_TelMovilColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comandas_TelMovil' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Comandas_TelMovilColumn) = value
            End Set
        End Property

        Public Property Comandas_HoraInicio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Comandas_HoraInicioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comandas_HoraInicio' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Comandas_HoraInicioColumn) = value
            End Set
        End Property

        Public Property Clientes_Nombre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_NombreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_Nombre' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_NombreColumn) = value
            End Set
        End Property

        Public Property Clientes_Direccion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_DireccionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_Direccion' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_DireccionColumn) = value
            End Set
        End Property

        Public Property Clientes_Numero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_NumeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_Numero' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_NumeroColumn) = value
            End Set
        End Property

        Public Property Clientes_CP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_CPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_CP' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_CPColumn) = value
            End Set
        End Property

        Public Property Clientes_Poblacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_PoblacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_Poblacion' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_PoblacionColumn) = value
            End Set
        End Property

        Public Property Clientes_TelFijo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_TelFijoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_TelFijo' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_TelFijoColumn) = value
            End Set
        End Property

        Public Property Clientes_TelMovil() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_TelMovilColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_TelMovil' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_TelMovilColumn) = value
            End Set
        End Property

        Public Property Clientes_DireccionEnvio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_DireccionEnvioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_DireccionEnvio' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_DireccionEnvioColumn) = value
            End Set
        End Property

        Public Property Clientes_NumeroEnvio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_NumeroEnvioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_NumeroEnvio' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_NumeroEnvioColumn) = value
            End Set
        End Property

        Public Property Clientes_CPEnvio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_CPEnvioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_CPEnvio' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_CPEnvioColumn) = value
            End Set
        End Property

        Public Property Clientes_PoblacionEnvio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_PoblacionEnvioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_PoblacionEnvio' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_PoblacionEnvioColumn) = value
            End Set
        End Property

        Public Property Clientes_TelFijoEnvio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_TelFijoEnvioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_TelFijoEnvio' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_TelFijoEnvioColumn) = value
            End Set
        End Property

        Public Property Clientes_TelMovilEnvio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Clientes_TelMovilEnvioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientes_TelMovilEnvio' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Clientes_TelMovilEnvioColumn) = value
            End Set
        End Property

        Public Property Colum_Busqueda_Clientes_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfigSDO.Colum_Busqueda_Clientes_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colum_Busqueda_Clientes_SDO' in table 'ConfigSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigSDO.Colum_Busqueda_Clientes_SDOColumn) = value
            End Set
        End Property
    End Class

    Public Class ConfigSDORowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ConfigSDORow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ConfigSDORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ConfigSDORow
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
