Option Strict Off
Option Explicit On

' Typed DataSet DsModistas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsModistas
    Inherits Global.System.Data.DataSet

    Private tableModistas As ModistasDataTable

    Private tableModistas_Lineas As Modistas_LineasDataTable

    Private relationFK_Modistas_Lineas_Modistas As Global.System.Data.DataRelation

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
    Public ReadOnly Property Modistas() As ModistasDataTable
        Get
            Return Me.tableModistas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Modistas_Lineas() As Modistas_LineasDataTable
        Get
            Return Me.tableModistas_Lineas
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
        Dim cln As DsModistas = CType(MyBase.Clone,DsModistas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableModistas = CType(MyBase.Tables("Modistas"),ModistasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModistas) Is Nothing) Then
                Me.tableModistas.InitVars
            End If
        End If
        Me.tableModistas_Lineas = CType(MyBase.Tables("Modistas_Lineas"),Modistas_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModistas_Lineas) Is Nothing) Then
                Me.tableModistas_Lineas.InitVars
            End If
        End If
        Me.relationFK_Modistas_Lineas_Modistas = Me.Relations("FK_Modistas_Lineas_Modistas")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsModistas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsModistas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableModistas = New ModistasDataTable()
        MyBase.Tables.Add(Me.tableModistas)
        Me.tableModistas_Lineas = New Modistas_LineasDataTable()
        MyBase.Tables.Add(Me.tableModistas_Lineas)
        Me.relationFK_Modistas_Lineas_Modistas = New Global.System.Data.DataRelation("FK_Modistas_Lineas_Modistas", New Global.System.Data.DataColumn() {Me.tableModistas.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableModistas_Lineas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Modistas_Lineas_Modistas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ModistasRowChangeEventHandler(ByVal sender As Object, ByVal e As ModistasRowChangeEvent)

    Public Delegate Sub Modistas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Modistas_LineasRowChangeEvent)

    Partial Public Class ModistasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModistasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnCodigo_Postal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnProvincia As Global.System.Data.DataColumn

        Private columnTel_Fijo As Global.System.Data.DataColumn

        Private columnTel_Movil As Global.System.Data.DataColumn

        Private columnNIF As Global.System.Data.DataColumn

        Private columnE_Mail As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Modistas"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ModistasRow
            Get
                Return CType(Me.Rows(index),ModistasRow)
            End Get
        End Property

        Public Event ModistasRowChanging As ModistasRowChangeEventHandler

        Public Event ModistasRowChanged As ModistasRowChangeEventHandler

        Public Event ModistasRowDeleting As ModistasRowChangeEventHandler

        Public Event ModistasRowDeleted As ModistasRowChangeEventHandler

        Public Overloads Sub AddModistasRow(ByVal row As ModistasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddModistasRow(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal Direccion As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Tel_Fijo As String, ByVal Tel_Movil As String, ByVal NIF As String, ByVal E_Mail As String, ByVal Observaciones As String) As ModistasRow
            Dim rowModistasRow As ModistasRow = CType(Me.NewRow,ModistasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, Direccion, Codigo_Postal, Poblacion, Provincia, Tel_Fijo, Tel_Movil, NIF, E_Mail, Observaciones}
            rowModistasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowModistasRow)
            Return rowModistasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ModistasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ModistasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ModistasDataTable = CType(MyBase.Clone,ModistasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModistasDataTable()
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
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewModistasRow() As ModistasRow
            Return CType(Me.NewRow,ModistasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ModistasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ModistasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ModistasRowChanged(Me, New ModistasRowChangeEvent(CType(e.Row,ModistasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ModistasRowChanging(Me, New ModistasRowChangeEvent(CType(e.Row,ModistasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ModistasRowDeleted(Me, New ModistasRowChangeEvent(CType(e.Row,ModistasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ModistasRowDeleting(Me, New ModistasRowChangeEvent(CType(e.Row,ModistasRow), e.Action))
        End Sub

        Public Sub RemoveModistasRow(ByVal row As ModistasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ModistasRow
        Inherits Global.System.Data.DataRow

        Private tableModistas As ModistasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModistas = CType(Me.Table,ModistasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModistas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.NombreColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.PoblacionColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.ProvinciaColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.Tel_FijoColumn) = value
            End Set
        End Property

        Public Property Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.Tel_MovilColumn) = value
            End Set
        End Property

        Public Property NIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.NIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NIF' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.NIFColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.E_MailColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableModistas.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Modistas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas.ObservacionesColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableModistas.NombreColumn)
        End Function

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableModistas.PoblacionColumn)
        End Function
    End Class

    Public Class ModistasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ModistasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ModistasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ModistasRow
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

    ' A seamstress's lines: the articles she works on and their price (FormsBasicos's ModistasForm grid;
    ' ArticuloMantenimiento checks an article against them).
    Partial Public Class Modistas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Modistas_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Modistas_Lineas"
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

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Modistas_LineasRow
            Get
                Return CType(Me.Rows(index),Modistas_LineasRow)
            End Get
        End Property

        Public Event Modistas_LineasRowChanging As Modistas_LineasRowChangeEventHandler

        Public Event Modistas_LineasRowChanged As Modistas_LineasRowChangeEventHandler

        Public Event Modistas_LineasRowDeleting As Modistas_LineasRowChangeEventHandler

        Public Event Modistas_LineasRowDeleted As Modistas_LineasRowChangeEventHandler

        Public Overloads Sub AddModistas_LineasRow(ByVal row As Modistas_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddModistas_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Precio As Decimal) As Modistas_LineasRow
            Dim rowModistas_LineasRow As Modistas_LineasRow = CType(Me.NewRow,Modistas_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, Precio}
            rowModistas_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowModistas_LineasRow)
            Return rowModistas_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Modistas_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Modistas_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Modistas_LineasDataTable = CType(MyBase.Clone,Modistas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Modistas_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnPrecio = MyBase.Columns("Precio")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewModistas_LineasRow() As Modistas_LineasRow
            Return CType(Me.NewRow,Modistas_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Modistas_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Modistas_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Modistas_LineasRowChanged(Me, New Modistas_LineasRowChangeEvent(CType(e.Row,Modistas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Modistas_LineasRowChanging(Me, New Modistas_LineasRowChangeEvent(CType(e.Row,Modistas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Modistas_LineasRowDeleted(Me, New Modistas_LineasRowChangeEvent(CType(e.Row,Modistas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Modistas_LineasRowDeleting(Me, New Modistas_LineasRowChangeEvent(CType(e.Row,Modistas_LineasRow), e.Action))
        End Sub

        Public Sub RemoveModistas_LineasRow(ByVal row As Modistas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Modistas_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableModistas_Lineas As Modistas_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModistas_Lineas = CType(Me.Table,Modistas_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModistas_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Modistas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModistas_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Modistas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModistas_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Modistas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModistas_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Modistas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableModistas_Lineas.PrecioColumn) = value
            End Set
        End Property

    End Class

    Public Class Modistas_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Modistas_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Modistas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Modistas_LineasRow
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
