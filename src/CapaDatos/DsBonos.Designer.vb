Option Strict Off
Option Explicit On

' The typed DataSet DsBonos: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsBonos
    Inherits Global.System.Data.DataSet

    Private tableBonos_Cabecera As Bonos_CabeceraDataTable
    Private tableBonos_Lineas As Bonos_LineasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bonos_Cabecera() As Bonos_CabeceraDataTable
        Get
            Return Me.tableBonos_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bonos_Lineas() As Bonos_LineasDataTable
        Get
            Return Me.tableBonos_Lineas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsBonos = CType(MyBase.Clone,DsBonos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBonos_Cabecera = CType(MyBase.Tables("Bonos_Cabecera"),Bonos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBonos_Cabecera) Is Nothing) Then
                Me.tableBonos_Cabecera.InitVars
            End If
        End If
        Me.tableBonos_Lineas = CType(MyBase.Tables("Bonos_Lineas"),Bonos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBonos_Lineas) Is Nothing) Then
                Me.tableBonos_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsBonos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsBonos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBonos_Cabecera = New Bonos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableBonos_Cabecera)
        Me.tableBonos_Lineas = New Bonos_LineasDataTable()
        MyBase.Tables.Add(Me.tableBonos_Lineas)
    End Sub

    Public Delegate Sub Bonos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Bonos_CabeceraRowChangeEvent)

    Public Delegate Sub Bonos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Bonos_LineasRowChangeEvent)

    Partial Public Class Bonos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Bonos_CabeceraRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Bonos_Cabecera"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Bonos_CabeceraRow
            Get
                Return CType(Me.Rows(index),Bonos_CabeceraRow)
            End Get
        End Property

        Public Event Bonos_CabeceraRowChanging As Bonos_CabeceraRowChangeEventHandler

        Public Event Bonos_CabeceraRowChanged As Bonos_CabeceraRowChangeEventHandler

        Public Event Bonos_CabeceraRowDeleting As Bonos_CabeceraRowChangeEventHandler

        Public Event Bonos_CabeceraRowDeleted As Bonos_CabeceraRowChangeEventHandler

        Public Overloads Sub AddBonos_CabeceraRow(ByVal row As Bonos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBonos_CabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Bonos_CabeceraRow
            Dim rowBonos_CabeceraRow As Bonos_CabeceraRow = CType(Me.NewRow,Bonos_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowBonos_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBonos_CabeceraRow)
            Return rowBonos_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Bonos_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Bonos_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Bonos_CabeceraDataTable = CType(MyBase.Clone,Bonos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Bonos_CabeceraDataTable()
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

        Public Function NewBonos_CabeceraRow() As Bonos_CabeceraRow
            Return CType(Me.NewRow,Bonos_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Bonos_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Bonos_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Bonos_CabeceraRowChanged(Me, New Bonos_CabeceraRowChangeEvent(CType(e.Row,Bonos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Bonos_CabeceraRowChanging(Me, New Bonos_CabeceraRowChangeEvent(CType(e.Row,Bonos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Bonos_CabeceraRowDeleted(Me, New Bonos_CabeceraRowChangeEvent(CType(e.Row,Bonos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Bonos_CabeceraRowDeleting(Me, New Bonos_CabeceraRowChangeEvent(CType(e.Row,Bonos_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveBonos_CabeceraRow(ByVal row As Bonos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Bonos_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tableBonos_Cabecera As Bonos_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBonos_Cabecera = CType(Me.Table,Bonos_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBonos_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Bonos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBonos_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableBonos_Cabecera.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableBonos_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableBonos_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Bonos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBonos_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableBonos_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableBonos_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Bonos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Bonos_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Bonos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Bonos_CabeceraRow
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

    Partial Public Class Bonos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Bonos_LineasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnUnidades As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Bonos_Lineas"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Bonos_LineasRow
            Get
                Return CType(Me.Rows(index),Bonos_LineasRow)
            End Get
        End Property

        Public Event Bonos_LineasRowChanging As Bonos_LineasRowChangeEventHandler

        Public Event Bonos_LineasRowChanged As Bonos_LineasRowChangeEventHandler

        Public Event Bonos_LineasRowDeleting As Bonos_LineasRowChangeEventHandler

        Public Event Bonos_LineasRowDeleted As Bonos_LineasRowChangeEventHandler

        Public Overloads Sub AddBonos_LineasRow(ByVal row As Bonos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddBonos_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Unidades As Decimal) As Bonos_LineasRow
            Dim rowBonos_LineasRow As Bonos_LineasRow = CType(Me.NewRow,Bonos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, Unidades}
            rowBonos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBonos_LineasRow)
            Return rowBonos_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Bonos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Bonos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Bonos_LineasDataTable = CType(MyBase.Clone,Bonos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Bonos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewBonos_LineasRow() As Bonos_LineasRow
            Return CType(Me.NewRow,Bonos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Bonos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Bonos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Bonos_LineasRowChanged(Me, New Bonos_LineasRowChangeEvent(CType(e.Row,Bonos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Bonos_LineasRowChanging(Me, New Bonos_LineasRowChangeEvent(CType(e.Row,Bonos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Bonos_LineasRowDeleted(Me, New Bonos_LineasRowChangeEvent(CType(e.Row,Bonos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Bonos_LineasRowDeleting(Me, New Bonos_LineasRowChangeEvent(CType(e.Row,Bonos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveBonos_LineasRow(ByVal row As Bonos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Bonos_LineasRow
        Inherits Global.System.Data.DataRow
        Private tableBonos_Lineas As Bonos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBonos_Lineas = CType(Me.Table,Bonos_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBonos_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Bonos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBonos_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableBonos_Lineas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableBonos_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBonos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Bonos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBonos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableBonos_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableBonos_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBonos_Lineas.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Bonos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBonos_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableBonos_Lineas.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableBonos_Lineas.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBonos_Lineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Bonos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBonos_Lineas.UnidadesColumn) = value
            End Set
        End Property

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableBonos_Lineas.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableBonos_Lineas.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Bonos_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Bonos_LineasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Bonos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Bonos_LineasRow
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
