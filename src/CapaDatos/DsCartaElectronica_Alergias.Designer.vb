Option Strict Off
Option Explicit On

' Typed DataSet DsCartaElectronica_Alergias: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsCartaElectronica_Alergias
    Inherits Global.System.Data.DataSet

    Private tableCartaElectronica_Alergias As CartaElectronica_AlergiasDataTable
    Private tableAlergias_Lineas_Idiomas As Alergias_Lineas_IdiomasDataTable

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
    Public ReadOnly Property CartaElectronica_Alergias() As CartaElectronica_AlergiasDataTable
        Get
            Return Me.tableCartaElectronica_Alergias
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alergias_Lineas_Idiomas() As Alergias_Lineas_IdiomasDataTable
        Get
            Return Me.tableAlergias_Lineas_Idiomas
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
        Dim cln As DsCartaElectronica_Alergias = CType(MyBase.Clone,DsCartaElectronica_Alergias)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCartaElectronica_Alergias = CType(MyBase.Tables("CartaElectronica_Alergias"),CartaElectronica_AlergiasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCartaElectronica_Alergias) Is Nothing) Then
                Me.tableCartaElectronica_Alergias.InitVars
            End If
        End If
        Me.tableAlergias_Lineas_Idiomas = CType(MyBase.Tables("Alergias_Lineas_Idiomas"),Alergias_Lineas_IdiomasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlergias_Lineas_Idiomas) Is Nothing) Then
                Me.tableAlergias_Lineas_Idiomas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsCartaElectronica_Alergias"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCartaElectronica_Alergias.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCartaElectronica_Alergias = New CartaElectronica_AlergiasDataTable()
        MyBase.Tables.Add(Me.tableCartaElectronica_Alergias)
        Me.tableAlergias_Lineas_Idiomas = New Alergias_Lineas_IdiomasDataTable()
        MyBase.Tables.Add(Me.tableAlergias_Lineas_Idiomas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub CartaElectronica_AlergiasRowChangeEventHandler(ByVal sender As Object, ByVal e As CartaElectronica_AlergiasRowChangeEvent)

    Partial Public Class CartaElectronica_AlergiasDataTable
        Inherits Global.System.Data.TypedTableBase(Of CartaElectronica_AlergiasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma1 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma2 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma3 As Global.System.Data.DataColumn

        Private columnDescripcion_Idioma4 As Global.System.Data.DataColumn

        Private columnRuta_Icono As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CartaElectronica_Alergias"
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

        Public ReadOnly Property Descripcion_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma1
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma2
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma3
            End Get
        End Property

        Public ReadOnly Property Descripcion_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Idioma4
            End Get
        End Property

        Public ReadOnly Property Ruta_IconoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Icono
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CartaElectronica_AlergiasRow
            Get
                Return CType(Me.Rows(index),CartaElectronica_AlergiasRow)
            End Get
        End Property

        Public Event CartaElectronica_AlergiasRowChanging As CartaElectronica_AlergiasRowChangeEventHandler

        Public Event CartaElectronica_AlergiasRowChanged As CartaElectronica_AlergiasRowChangeEventHandler

        Public Event CartaElectronica_AlergiasRowDeleting As CartaElectronica_AlergiasRowChangeEventHandler

        Public Event CartaElectronica_AlergiasRowDeleted As CartaElectronica_AlergiasRowChangeEventHandler

        Public Overloads Sub AddCartaElectronica_AlergiasRow(ByVal row As CartaElectronica_AlergiasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCartaElectronica_AlergiasRow(ByVal Codigo As Decimal, ByVal Descripcion_Idioma1 As String, ByVal Descripcion_Idioma2 As String, ByVal Descripcion_Idioma3 As String, ByVal Descripcion_Idioma4 As String, ByVal Ruta_Icono As String) As CartaElectronica_AlergiasRow
            Dim rowCartaElectronica_AlergiasRow As CartaElectronica_AlergiasRow = CType(Me.NewRow,CartaElectronica_AlergiasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion_Idioma1, Descripcion_Idioma2, Descripcion_Idioma3, Descripcion_Idioma4, Ruta_Icono}
            rowCartaElectronica_AlergiasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCartaElectronica_AlergiasRow)
            Return rowCartaElectronica_AlergiasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As CartaElectronica_AlergiasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),CartaElectronica_AlergiasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CartaElectronica_AlergiasDataTable = CType(MyBase.Clone,CartaElectronica_AlergiasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CartaElectronica_AlergiasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion_Idioma1 = MyBase.Columns("Descripcion_Idioma1")
            Me.columnDescripcion_Idioma2 = MyBase.Columns("Descripcion_Idioma2")
            Me.columnDescripcion_Idioma3 = MyBase.Columns("Descripcion_Idioma3")
            Me.columnDescripcion_Idioma4 = MyBase.Columns("Descripcion_Idioma4")
            Me.columnRuta_Icono = MyBase.Columns("Ruta_Icono")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion_Idioma1 = New Global.System.Data.DataColumn("Descripcion_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma1)
            Me.columnDescripcion_Idioma2 = New Global.System.Data.DataColumn("Descripcion_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma2)
            Me.columnDescripcion_Idioma3 = New Global.System.Data.DataColumn("Descripcion_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma3)
            Me.columnDescripcion_Idioma4 = New Global.System.Data.DataColumn("Descripcion_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Idioma4)
            Me.columnRuta_Icono = New Global.System.Data.DataColumn("Ruta_Icono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Icono)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewCartaElectronica_AlergiasRow() As CartaElectronica_AlergiasRow
            Return CType(Me.NewRow,CartaElectronica_AlergiasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CartaElectronica_AlergiasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CartaElectronica_AlergiasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CartaElectronica_AlergiasRowChanged(Me, New CartaElectronica_AlergiasRowChangeEvent(CType(e.Row,CartaElectronica_AlergiasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CartaElectronica_AlergiasRowChanging(Me, New CartaElectronica_AlergiasRowChangeEvent(CType(e.Row,CartaElectronica_AlergiasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CartaElectronica_AlergiasRowDeleted(Me, New CartaElectronica_AlergiasRowChangeEvent(CType(e.Row,CartaElectronica_AlergiasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CartaElectronica_AlergiasRowDeleting(Me, New CartaElectronica_AlergiasRowChangeEvent(CType(e.Row,CartaElectronica_AlergiasRow), e.Action))
        End Sub

        Public Sub RemoveCartaElectronica_AlergiasRow(ByVal row As CartaElectronica_AlergiasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CartaElectronica_AlergiasRow
        Inherits Global.System.Data.DataRow

        Private tableCartaElectronica_Alergias As CartaElectronica_AlergiasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCartaElectronica_Alergias = CType(Me.Table,CartaElectronica_AlergiasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCartaElectronica_Alergias.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'CartaElectronica_Alergias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartaElectronica_Alergias.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartaElectronica_Alergias.Descripcion_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma1' in table 'CartaElectronica_Alergias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartaElectronica_Alergias.Descripcion_Idioma1Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartaElectronica_Alergias.Descripcion_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma2' in table 'CartaElectronica_Alergias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartaElectronica_Alergias.Descripcion_Idioma2Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartaElectronica_Alergias.Descripcion_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma3' in table 'CartaElectronica_Alergias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartaElectronica_Alergias.Descripcion_Idioma3Column) = value
            End Set
        End Property

        Public Property Descripcion_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartaElectronica_Alergias.Descripcion_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Idioma4' in table 'CartaElectronica_Alergias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartaElectronica_Alergias.Descripcion_Idioma4Column) = value
            End Set
        End Property

        Public Property Ruta_Icono() As String
            Get
                Try 
                    Return CType(Me(Me.tableCartaElectronica_Alergias.Ruta_IconoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Icono' in table 'CartaElectronica_Alergias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCartaElectronica_Alergias.Ruta_IconoColumn) = value
            End Set
        End Property
    End Class

    Public Class CartaElectronica_AlergiasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CartaElectronica_AlergiasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CartaElectronica_AlergiasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CartaElectronica_AlergiasRow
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
    Public Delegate Sub Alergias_Lineas_IdiomasRowChangeEventHandler(ByVal sender As Object, ByVal e As Alergias_Lineas_IdiomasRowChangeEvent)

    Partial Public Class Alergias_Lineas_IdiomasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Alergias_Lineas_IdiomasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCodigo_Idioma As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Alergias_Lineas_Idiomas"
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

        Public ReadOnly Property Codigo_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Idioma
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Alergias_Lineas_IdiomasRow
            Get
                Return CType(Me.Rows(index),Alergias_Lineas_IdiomasRow)
            End Get
        End Property

        Public Event Alergias_Lineas_IdiomasRowChanging As Alergias_Lineas_IdiomasRowChangeEventHandler

        Public Event Alergias_Lineas_IdiomasRowChanged As Alergias_Lineas_IdiomasRowChangeEventHandler

        Public Event Alergias_Lineas_IdiomasRowDeleting As Alergias_Lineas_IdiomasRowChangeEventHandler

        Public Event Alergias_Lineas_IdiomasRowDeleted As Alergias_Lineas_IdiomasRowChangeEventHandler

        Public Overloads Sub AddAlergias_Lineas_IdiomasRow(ByVal row As Alergias_Lineas_IdiomasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAlergias_Lineas_IdiomasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal, ByVal Descripcion As String) As Alergias_Lineas_IdiomasRow
            Dim rowAlergias_Lineas_IdiomasRow As Alergias_Lineas_IdiomasRow = CType(Me.NewRow,Alergias_Lineas_IdiomasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Codigo_Idioma, Descripcion}
            rowAlergias_Lineas_IdiomasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAlergias_Lineas_IdiomasRow)
            Return rowAlergias_Lineas_IdiomasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Alergias_Lineas_IdiomasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Alergias_Lineas_IdiomasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Alergias_Lineas_IdiomasDataTable = CType(MyBase.Clone,Alergias_Lineas_IdiomasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Alergias_Lineas_IdiomasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewAlergias_Lineas_IdiomasRow() As Alergias_Lineas_IdiomasRow
            Return CType(Me.NewRow,Alergias_Lineas_IdiomasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Alergias_Lineas_IdiomasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Alergias_Lineas_IdiomasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Alergias_Lineas_IdiomasRowChanged(Me, New Alergias_Lineas_IdiomasRowChangeEvent(CType(e.Row,Alergias_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Alergias_Lineas_IdiomasRowChanging(Me, New Alergias_Lineas_IdiomasRowChangeEvent(CType(e.Row,Alergias_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Alergias_Lineas_IdiomasRowDeleted(Me, New Alergias_Lineas_IdiomasRowChangeEvent(CType(e.Row,Alergias_Lineas_IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Alergias_Lineas_IdiomasRowDeleting(Me, New Alergias_Lineas_IdiomasRowChangeEvent(CType(e.Row,Alergias_Lineas_IdiomasRow), e.Action))
        End Sub

        Public Sub RemoveAlergias_Lineas_IdiomasRow(ByVal row As Alergias_Lineas_IdiomasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Alergias_Lineas_IdiomasRow
        Inherits Global.System.Data.DataRow
        Private tableAlergias_Lineas_Idiomas As Alergias_Lineas_IdiomasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlergias_Lineas_Idiomas = CType(Me.Table,Alergias_Lineas_IdiomasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlergias_Lineas_Idiomas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Alergias_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlergias_Lineas_Idiomas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableAlergias_Lineas_Idiomas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableAlergias_Lineas_Idiomas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlergias_Lineas_Idiomas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Alergias_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlergias_Lineas_Idiomas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableAlergias_Lineas_Idiomas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableAlergias_Lineas_Idiomas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAlergias_Lineas_Idiomas.Codigo_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Idioma' in table 'Alergias_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlergias_Lineas_Idiomas.Codigo_IdiomaColumn) = value
            End Set
        End Property

        Public Function IsCodigo_IdiomaNull() As Boolean
            Return Me.IsNull(Me.tableAlergias_Lineas_Idiomas.Codigo_IdiomaColumn)
        End Function

        Public Sub SetCodigo_IdiomaNull()
            Me(Me.tableAlergias_Lineas_Idiomas.Codigo_IdiomaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlergias_Lineas_Idiomas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Alergias_Lineas_Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlergias_Lineas_Idiomas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAlergias_Lineas_Idiomas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableAlergias_Lineas_Idiomas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Alergias_Lineas_IdiomasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Alergias_Lineas_IdiomasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Alergias_Lineas_IdiomasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Alergias_Lineas_IdiomasRow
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
