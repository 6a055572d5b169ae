Option Strict Off
Option Explicit On

' Typed DataSet DsCalles: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsCalles
    Inherits Global.System.Data.DataSet

    Private tableCalles As CallesDataTable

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
    Public ReadOnly Property Calles() As CallesDataTable
        Get
            Return Me.tableCalles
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
        Dim cln As DsCalles = CType(MyBase.Clone,DsCalles)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCalles = CType(MyBase.Tables("Calles"),CallesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCalles) Is Nothing) Then
                Me.tableCalles.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsCalles"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCalles.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCalles = New CallesDataTable()
        MyBase.Tables.Add(Me.tableCalles)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub CallesRowChangeEventHandler(ByVal sender As Object, ByVal e As CallesRowChangeEvent)

    Partial Public Class CallesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CallesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnCodigo_Zona As Global.System.Data.DataColumn

        Private columnNombre_Calle As Global.System.Data.DataColumn

        Private columnNum_Inicial_Par As Global.System.Data.DataColumn

        Private columnNum_Final_Par As Global.System.Data.DataColumn

        Private columnNum_Inicial_Impar As Global.System.Data.DataColumn

        Private columnNum_Final_Impar As Global.System.Data.DataColumn

        Private columnCodigo_Postal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnTipo_Oferta As Global.System.Data.DataColumn

        Private columnTipo_Precio_Oferta As Global.System.Data.DataColumn

        Private columnDto_Oferta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Calles"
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

        Public ReadOnly Property Codigo_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Zona
            End Get
        End Property

        Public ReadOnly Property Nombre_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Calle
            End Get
        End Property

        Public ReadOnly Property Num_Inicial_ParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Inicial_Par
            End Get
        End Property

        Public ReadOnly Property Num_Final_ParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Final_Par
            End Get
        End Property

        Public ReadOnly Property Num_Inicial_ImparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Inicial_Impar
            End Get
        End Property

        Public ReadOnly Property Num_Final_ImparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Final_Impar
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

        Public ReadOnly Property Tipo_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Oferta
            End Get
        End Property

        Public ReadOnly Property Dto_OfertaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Oferta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CallesRow
            Get
                Return CType(Me.Rows(index),CallesRow)
            End Get
        End Property

        Public Event CallesRowChanging As CallesRowChangeEventHandler

        Public Event CallesRowChanged As CallesRowChangeEventHandler

        Public Event CallesRowDeleting As CallesRowChangeEventHandler

        Public Event CallesRowDeleted As CallesRowChangeEventHandler

        Public Overloads Sub AddCallesRow(ByVal row As CallesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCallesRow(ByVal Codigo As Decimal, ByVal Codigo_Zona As Decimal, ByVal Nombre_Calle As String, ByVal Num_Inicial_Par As String, ByVal Num_Final_Par As String, ByVal Num_Inicial_Impar As String, ByVal Num_Final_Impar As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Tipo_Oferta As Decimal, ByVal Tipo_Precio_Oferta As Decimal, ByVal Dto_Oferta As Decimal) As CallesRow
            Dim rowCallesRow As CallesRow = CType(Me.NewRow,CallesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Codigo_Zona, Nombre_Calle, Num_Inicial_Par, Num_Final_Par, Num_Inicial_Impar, Num_Final_Impar, Codigo_Postal, Poblacion, Tipo_Oferta, Tipo_Precio_Oferta, Dto_Oferta}
            rowCallesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCallesRow)
            Return rowCallesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As CallesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),CallesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CallesDataTable = CType(MyBase.Clone,CallesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CallesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodigo_Zona = MyBase.Columns("Codigo_Zona")
            Me.columnNombre_Calle = MyBase.Columns("Nombre_Calle")
            Me.columnNum_Inicial_Par = MyBase.Columns("Num_Inicial_Par")
            Me.columnNum_Final_Par = MyBase.Columns("Num_Final_Par")
            Me.columnNum_Inicial_Impar = MyBase.Columns("Num_Inicial_Impar")
            Me.columnNum_Final_Impar = MyBase.Columns("Num_Final_Impar")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnTipo_Oferta = MyBase.Columns("Tipo_Oferta")
            Me.columnTipo_Precio_Oferta = MyBase.Columns("Tipo_Precio_Oferta")
            Me.columnDto_Oferta = MyBase.Columns("Dto_Oferta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodigo_Zona = New Global.System.Data.DataColumn("Codigo_Zona", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Zona)
            Me.columnNombre_Calle = New Global.System.Data.DataColumn("Nombre_Calle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Calle)
            Me.columnNum_Inicial_Par = New Global.System.Data.DataColumn("Num_Inicial_Par", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Inicial_Par)
            Me.columnNum_Final_Par = New Global.System.Data.DataColumn("Num_Final_Par", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Final_Par)
            Me.columnNum_Inicial_Impar = New Global.System.Data.DataColumn("Num_Inicial_Impar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Inicial_Impar)
            Me.columnNum_Final_Impar = New Global.System.Data.DataColumn("Num_Final_Impar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Final_Impar)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnTipo_Oferta = New Global.System.Data.DataColumn("Tipo_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Oferta)
            Me.columnTipo_Precio_Oferta = New Global.System.Data.DataColumn("Tipo_Precio_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio_Oferta)
            Me.columnDto_Oferta = New Global.System.Data.DataColumn("Dto_Oferta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Oferta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewCallesRow() As CallesRow
            Return CType(Me.NewRow,CallesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CallesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CallesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CallesRowChanged(Me, New CallesRowChangeEvent(CType(e.Row,CallesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CallesRowChanging(Me, New CallesRowChangeEvent(CType(e.Row,CallesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CallesRowDeleted(Me, New CallesRowChangeEvent(CType(e.Row,CallesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CallesRowDeleting(Me, New CallesRowChangeEvent(CType(e.Row,CallesRow), e.Action))
        End Sub

        Public Sub RemoveCallesRow(ByVal row As CallesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CallesRow
        Inherits Global.System.Data.DataRow

        Private tableCalles As CallesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCalles = CType(Me.Table,CallesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCalles.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.CodigoColumn) = value
            End Set
        End Property

        Public Property Codigo_Zona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Codigo_ZonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Zona' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Codigo_ZonaColumn) = value
            End Set
        End Property

        Public Property Nombre_Calle() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Nombre_CalleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Calle' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Nombre_CalleColumn) = value
            End Set
        End Property

        Public Property Num_Inicial_Par() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Num_Inicial_ParColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Inicial_Par' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Num_Inicial_ParColumn) = value
            End Set
        End Property

        Public Property Num_Final_Par() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Num_Final_ParColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Final_Par' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Num_Final_ParColumn) = value
            End Set
        End Property

        Public Property Num_Inicial_Impar() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Num_Inicial_ImparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Inicial_Impar' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Num_Inicial_ImparColumn) = value
            End Set
        End Property

        Public Property Num_Final_Impar() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Num_Final_ImparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Final_Impar' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Num_Final_ImparColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalles.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.PoblacionColumn) = value
            End Set
        End Property

        Public Property Tipo_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Tipo_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Oferta' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Tipo_OfertaColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Tipo_Precio_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Oferta' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Tipo_Precio_OfertaColumn) = value
            End Set
        End Property

        Public Property Dto_Oferta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCalles.Dto_OfertaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Oferta' in table 'Calles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalles.Dto_OfertaColumn) = value
            End Set
        End Property

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableCalles.PoblacionColumn)
        End Function
    End Class

    Public Class CallesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CallesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CallesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CallesRow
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
