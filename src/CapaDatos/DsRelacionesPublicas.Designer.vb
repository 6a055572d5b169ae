Option Strict Off
Option Explicit On

' Typed DataSet DsRelacionesPublicas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsRelacionesPublicas
    Inherits Global.System.Data.DataSet

    Private tableRelaciones_Publicas As Relaciones_PublicasDataTable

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
    Public ReadOnly Property Relaciones_Publicas() As Relaciones_PublicasDataTable
        Get
            Return Me.tableRelaciones_Publicas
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
        Dim cln As DsRelacionesPublicas = CType(MyBase.Clone,DsRelacionesPublicas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRelaciones_Publicas = CType(MyBase.Tables("Relaciones_Publicas"),Relaciones_PublicasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelaciones_Publicas) Is Nothing) Then
                Me.tableRelaciones_Publicas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsRelacionesPublicas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRelacionesPublicas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRelaciones_Publicas = New Relaciones_PublicasDataTable()
        MyBase.Tables.Add(Me.tableRelaciones_Publicas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Relaciones_PublicasRowChangeEventHandler(ByVal sender As Object, ByVal e As Relaciones_PublicasRowChangeEvent)

    Partial Public Class Relaciones_PublicasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Relaciones_PublicasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnCodigo_Postal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnNif As Global.System.Data.DataColumn

        Private columnComision As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Relaciones_Publicas"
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

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Relaciones_PublicasRow
            Get
                Return CType(Me.Rows(index),Relaciones_PublicasRow)
            End Get
        End Property

        Public Event Relaciones_PublicasRowChanging As Relaciones_PublicasRowChangeEventHandler

        Public Event Relaciones_PublicasRowChanged As Relaciones_PublicasRowChangeEventHandler

        Public Event Relaciones_PublicasRowDeleting As Relaciones_PublicasRowChangeEventHandler

        Public Event Relaciones_PublicasRowDeleted As Relaciones_PublicasRowChangeEventHandler

        Public Overloads Sub AddRelaciones_PublicasRow(ByVal row As Relaciones_PublicasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRelaciones_PublicasRow(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Direccion As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Nif As String, ByVal Comision As Decimal, ByVal Observaciones As String) As Relaciones_PublicasRow
            Dim rowRelaciones_PublicasRow As Relaciones_PublicasRow = CType(Me.NewRow,Relaciones_PublicasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Telefono1, Telefono2, Nif, Comision, Observaciones}
            rowRelaciones_PublicasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRelaciones_PublicasRow)
            Return rowRelaciones_PublicasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Relaciones_PublicasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Relaciones_PublicasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Relaciones_PublicasDataTable = CType(MyBase.Clone,Relaciones_PublicasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Relaciones_PublicasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnComision = MyBase.Columns("Comision")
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
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnComision = New Global.System.Data.DataColumn("Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewRelaciones_PublicasRow() As Relaciones_PublicasRow
            Return CType(Me.NewRow,Relaciones_PublicasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Relaciones_PublicasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Relaciones_PublicasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Relaciones_PublicasRowChanged(Me, New Relaciones_PublicasRowChangeEvent(CType(e.Row,Relaciones_PublicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Relaciones_PublicasRowChanging(Me, New Relaciones_PublicasRowChangeEvent(CType(e.Row,Relaciones_PublicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Relaciones_PublicasRowDeleted(Me, New Relaciones_PublicasRowChangeEvent(CType(e.Row,Relaciones_PublicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Relaciones_PublicasRowDeleting(Me, New Relaciones_PublicasRowChangeEvent(CType(e.Row,Relaciones_PublicasRow), e.Action))
        End Sub

        Public Sub RemoveRelaciones_PublicasRow(ByVal row As Relaciones_PublicasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Relaciones_PublicasRow
        Inherits Global.System.Data.DataRow

        Private tableRelaciones_Publicas As Relaciones_PublicasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRelaciones_Publicas = CType(Me.Table,Relaciones_PublicasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.NombreColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.PoblacionColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.Telefono2Column) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.NifColumn) = value
            End Set
        End Property

        Public Property Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.ComisionColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableRelaciones_Publicas.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Relaciones_Publicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRelaciones_Publicas.ObservacionesColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableRelaciones_Publicas.NombreColumn)
        End Function

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableRelaciones_Publicas.PoblacionColumn)
        End Function
    End Class

    Public Class Relaciones_PublicasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Relaciones_PublicasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Relaciones_PublicasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Relaciones_PublicasRow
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
