Option Strict Off
Option Explicit On

' The typed DataSet DsSugerencias: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsSugerencias
    Inherits Global.System.Data.DataSet

    Private tableSugerencias As SugerenciasDataTable
    Private tableSugerencias_Articulos As Sugerencias_ArticulosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sugerencias() As SugerenciasDataTable
        Get
            Return Me.tableSugerencias
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sugerencias_Articulos() As Sugerencias_ArticulosDataTable
        Get
            Return Me.tableSugerencias_Articulos
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsSugerencias = CType(MyBase.Clone,DsSugerencias)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSugerencias = CType(MyBase.Tables("Sugerencias"),SugerenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSugerencias) Is Nothing) Then
                Me.tableSugerencias.InitVars
            End If
        End If
        Me.tableSugerencias_Articulos = CType(MyBase.Tables("Sugerencias_Articulos"),Sugerencias_ArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSugerencias_Articulos) Is Nothing) Then
                Me.tableSugerencias_Articulos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSugerencias"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSugerencias.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSugerencias = New SugerenciasDataTable()
        MyBase.Tables.Add(Me.tableSugerencias)
        Me.tableSugerencias_Articulos = New Sugerencias_ArticulosDataTable()
        MyBase.Tables.Add(Me.tableSugerencias_Articulos)
    End Sub

    Public Delegate Sub SugerenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As SugerenciasRowChangeEvent)

    Public Delegate Sub Sugerencias_ArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As Sugerencias_ArticulosRowChangeEvent)

    Partial Public Class SugerenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of SugerenciasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Sugerencias"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As SugerenciasRow
            Get
                Return CType(Me.Rows(index),SugerenciasRow)
            End Get
        End Property

        Public Event SugerenciasRowChanging As SugerenciasRowChangeEventHandler

        Public Event SugerenciasRowChanged As SugerenciasRowChangeEventHandler

        Public Event SugerenciasRowDeleting As SugerenciasRowChangeEventHandler

        Public Event SugerenciasRowDeleted As SugerenciasRowChangeEventHandler

        Public Overloads Sub AddSugerenciasRow(ByVal row As SugerenciasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSugerenciasRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As SugerenciasRow
            Dim rowSugerenciasRow As SugerenciasRow = CType(Me.NewRow,SugerenciasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowSugerenciasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSugerenciasRow)
            Return rowSugerenciasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As SugerenciasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),SugerenciasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SugerenciasDataTable = CType(MyBase.Clone,SugerenciasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SugerenciasDataTable()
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

        Public Function NewSugerenciasRow() As SugerenciasRow
            Return CType(Me.NewRow,SugerenciasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SugerenciasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SugerenciasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SugerenciasRowChanged(Me, New SugerenciasRowChangeEvent(CType(e.Row,SugerenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SugerenciasRowChanging(Me, New SugerenciasRowChangeEvent(CType(e.Row,SugerenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SugerenciasRowDeleted(Me, New SugerenciasRowChangeEvent(CType(e.Row,SugerenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SugerenciasRowDeleting(Me, New SugerenciasRowChangeEvent(CType(e.Row,SugerenciasRow), e.Action))
        End Sub

        Public Sub RemoveSugerenciasRow(ByVal row As SugerenciasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SugerenciasRow
        Inherits Global.System.Data.DataRow
        Private tableSugerencias As SugerenciasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSugerencias = CType(Me.Table,SugerenciasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSugerencias.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Sugerencias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSugerencias.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableSugerencias.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableSugerencias.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSugerencias.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Sugerencias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSugerencias.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSugerencias.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableSugerencias.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class SugerenciasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SugerenciasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SugerenciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SugerenciasRow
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

    Partial Public Class Sugerencias_ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sugerencias_ArticulosRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Sugerencias_Articulos"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Sugerencias_ArticulosRow
            Get
                Return CType(Me.Rows(index),Sugerencias_ArticulosRow)
            End Get
        End Property

        Public Event Sugerencias_ArticulosRowChanging As Sugerencias_ArticulosRowChangeEventHandler

        Public Event Sugerencias_ArticulosRowChanged As Sugerencias_ArticulosRowChangeEventHandler

        Public Event Sugerencias_ArticulosRowDeleting As Sugerencias_ArticulosRowChangeEventHandler

        Public Event Sugerencias_ArticulosRowDeleted As Sugerencias_ArticulosRowChangeEventHandler

        Public Overloads Sub AddSugerencias_ArticulosRow(ByVal row As Sugerencias_ArticulosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSugerencias_ArticulosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal) As Sugerencias_ArticulosRow
            Dim rowSugerencias_ArticulosRow As Sugerencias_ArticulosRow = CType(Me.NewRow,Sugerencias_ArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo}
            rowSugerencias_ArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSugerencias_ArticulosRow)
            Return rowSugerencias_ArticulosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Sugerencias_ArticulosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Sugerencias_ArticulosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Sugerencias_ArticulosDataTable = CType(MyBase.Clone,Sugerencias_ArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Sugerencias_ArticulosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewSugerencias_ArticulosRow() As Sugerencias_ArticulosRow
            Return CType(Me.NewRow,Sugerencias_ArticulosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sugerencias_ArticulosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sugerencias_ArticulosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Sugerencias_ArticulosRowChanged(Me, New Sugerencias_ArticulosRowChangeEvent(CType(e.Row,Sugerencias_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Sugerencias_ArticulosRowChanging(Me, New Sugerencias_ArticulosRowChangeEvent(CType(e.Row,Sugerencias_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Sugerencias_ArticulosRowDeleted(Me, New Sugerencias_ArticulosRowChangeEvent(CType(e.Row,Sugerencias_ArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Sugerencias_ArticulosRowDeleting(Me, New Sugerencias_ArticulosRowChangeEvent(CType(e.Row,Sugerencias_ArticulosRow), e.Action))
        End Sub

        Public Sub RemoveSugerencias_ArticulosRow(ByVal row As Sugerencias_ArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Sugerencias_ArticulosRow
        Inherits Global.System.Data.DataRow
        Private tableSugerencias_Articulos As Sugerencias_ArticulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSugerencias_Articulos = CType(Me.Table,Sugerencias_ArticulosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSugerencias_Articulos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Sugerencias_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSugerencias_Articulos.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableSugerencias_Articulos.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableSugerencias_Articulos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSugerencias_Articulos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Sugerencias_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSugerencias_Articulos.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableSugerencias_Articulos.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableSugerencias_Articulos.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSugerencias_Articulos.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Sugerencias_Articulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSugerencias_Articulos.ArticuloColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableSugerencias_Articulos.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableSugerencias_Articulos.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Sugerencias_ArticulosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Sugerencias_ArticulosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Sugerencias_ArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Sugerencias_ArticulosRow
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
