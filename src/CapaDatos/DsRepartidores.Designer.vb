Option Strict Off
Option Explicit On

' Typed DataSet DsRepartidores: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsRepartidores
    Inherits Global.System.Data.DataSet

    Private tableRepartidores As RepartidoresDataTable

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
    Public ReadOnly Property Repartidores() As RepartidoresDataTable
        Get
            Return Me.tableRepartidores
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
        Dim cln As DsRepartidores = CType(MyBase.Clone,DsRepartidores)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRepartidores = CType(MyBase.Tables("Repartidores"),RepartidoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepartidores) Is Nothing) Then
                Me.tableRepartidores.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsRepartidores"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRepartidores.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRepartidores = New RepartidoresDataTable()
        MyBase.Tables.Add(Me.tableRepartidores)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub RepartidoresRowChangeEventHandler(ByVal sender As Object, ByVal e As RepartidoresRowChangeEvent)

    Partial Public Class RepartidoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of RepartidoresRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnCodigo_Postal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnProvincia As Global.System.Data.DataColumn

        Private columnTel_Fijo As Global.System.Data.DataColumn

        Private columnTel_Movil As Global.System.Data.DataColumn

        Private columnNIF As Global.System.Data.DataColumn

        Private columnTipo_Comision As Global.System.Data.DataColumn

        Private columnE_Mail As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Repartidores"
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

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        Public ReadOnly Property Tel_FijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo
            End Get
        End Property

        Public ReadOnly Property Tel_MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil
            End Get
        End Property

        Public ReadOnly Property NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF
            End Get
        End Property

        Public ReadOnly Property Tipo_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comision
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RepartidoresRow
            Get
                Return CType(Me.Rows(index),RepartidoresRow)
            End Get
        End Property

        Public Event RepartidoresRowChanging As RepartidoresRowChangeEventHandler

        Public Event RepartidoresRowChanged As RepartidoresRowChangeEventHandler

        Public Event RepartidoresRowDeleting As RepartidoresRowChangeEventHandler

        Public Event RepartidoresRowDeleted As RepartidoresRowChangeEventHandler

        Public Overloads Sub AddRepartidoresRow(ByVal row As RepartidoresRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRepartidoresRow(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Direccion As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Tel_Fijo As String, ByVal Tel_Movil As String, ByVal NIF As String, ByVal Tipo_Comision As Decimal, ByVal E_Mail As String, ByVal Observaciones As String) As RepartidoresRow
            Dim rowRepartidoresRow As RepartidoresRow = CType(Me.NewRow,RepartidoresRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Provincia, Tel_Fijo, Tel_Movil, NIF, Tipo_Comision, E_Mail, Observaciones}
            rowRepartidoresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRepartidoresRow)
            Return rowRepartidoresRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As RepartidoresRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),RepartidoresRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RepartidoresDataTable = CType(MyBase.Clone,RepartidoresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RepartidoresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnTel_Fijo = MyBase.Columns("Tel_Fijo")
            Me.columnTel_Movil = MyBase.Columns("Tel_Movil")
            Me.columnNIF = MyBase.Columns("NIF")
            Me.columnTipo_Comision = MyBase.Columns("Tipo_Comision")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnTel_Fijo = New Global.System.Data.DataColumn("Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo)
            Me.columnTel_Movil = New Global.System.Data.DataColumn("Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil)
            Me.columnNIF = New Global.System.Data.DataColumn("NIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNIF)
            Me.columnTipo_Comision = New Global.System.Data.DataColumn("Tipo_Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comision)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewRepartidoresRow() As RepartidoresRow
            Return CType(Me.NewRow,RepartidoresRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RepartidoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RepartidoresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RepartidoresRowChanged(Me, New RepartidoresRowChangeEvent(CType(e.Row,RepartidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RepartidoresRowChanging(Me, New RepartidoresRowChangeEvent(CType(e.Row,RepartidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RepartidoresRowDeleted(Me, New RepartidoresRowChangeEvent(CType(e.Row,RepartidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RepartidoresRowDeleting(Me, New RepartidoresRowChangeEvent(CType(e.Row,RepartidoresRow), e.Action))
        End Sub

        Public Sub RemoveRepartidoresRow(ByVal row As RepartidoresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RepartidoresRow
        Inherits Global.System.Data.DataRow

        Private tableRepartidores As RepartidoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRepartidores = CType(Me.Table,RepartidoresDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.NombreColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.PoblacionColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.ProvinciaColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.Tel_FijoColumn) = value
            End Set
        End Property

        Public Property Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.Tel_MovilColumn) = value
            End Set
        End Property

        Public Property NIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.NIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.NIFColumn) = value
            End Set
        End Property

        Public Property Tipo_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.Tipo_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Comision' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.Tipo_ComisionColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.E_MailColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableRepartidores.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Repartidores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRepartidores.ObservacionesColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableRepartidores.NombreColumn)
        End Function

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableRepartidores.PoblacionColumn)
        End Function
    End Class

    Public Class RepartidoresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RepartidoresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RepartidoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RepartidoresRow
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
