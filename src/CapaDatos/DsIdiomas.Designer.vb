Option Strict Off
Option Explicit On

' The typed DataSet DsIdiomas: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsIdiomas
    Inherits Global.System.Data.DataSet

    Private tableIdiomas As IdiomasDataTable

    Private tableIdiomas_Vending As Idiomas_VendingDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Idiomas() As IdiomasDataTable
        Get
            Return Me.tableIdiomas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Idiomas_Vending() As Idiomas_VendingDataTable
        Get
            Return Me.tableIdiomas_Vending
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsIdiomas = CType(MyBase.Clone,DsIdiomas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableIdiomas = CType(MyBase.Tables("Idiomas"),IdiomasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIdiomas) Is Nothing) Then
                Me.tableIdiomas.InitVars
            End If
        End If
        Me.tableIdiomas_Vending = CType(MyBase.Tables("Idiomas_Vending"),Idiomas_VendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIdiomas_Vending) Is Nothing) Then
                Me.tableIdiomas_Vending.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsIdiomas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsIdiomas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableIdiomas = New IdiomasDataTable()
        MyBase.Tables.Add(Me.tableIdiomas)
        Me.tableIdiomas_Vending = New Idiomas_VendingDataTable()
        MyBase.Tables.Add(Me.tableIdiomas_Vending)
    End Sub

    Public Delegate Sub Idiomas_VendingRowChangeEventHandler(ByVal sender As Object, ByVal e As Idiomas_VendingRowChangeEvent)
    Partial Public Class Idiomas_VendingDataTable
        Inherits Global.System.Data.TypedTableBase(Of Idiomas_VendingRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "Idiomas_Vending"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Idiomas_VendingRow
            Get
                Return CType(Me.Rows(index),Idiomas_VendingRow)
            End Get
        End Property

        Public Event Idiomas_VendingRowChanging As Idiomas_VendingRowChangeEventHandler

        Public Event Idiomas_VendingRowChanged As Idiomas_VendingRowChangeEventHandler

        Public Event Idiomas_VendingRowDeleting As Idiomas_VendingRowChangeEventHandler

        Public Event Idiomas_VendingRowDeleted As Idiomas_VendingRowChangeEventHandler

        Public Overloads Sub AddIdiomas_VendingRow(ByVal row As Idiomas_VendingRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Idiomas_VendingDataTable = CType(MyBase.Clone,Idiomas_VendingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Idiomas_VendingDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewIdiomas_VendingRow() As Idiomas_VendingRow
            Return CType(Me.NewRow,Idiomas_VendingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Idiomas_VendingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Idiomas_VendingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Idiomas_VendingRowChanged(Me, New Idiomas_VendingRowChangeEvent(CType(e.Row,Idiomas_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Idiomas_VendingRowChanging(Me, New Idiomas_VendingRowChangeEvent(CType(e.Row,Idiomas_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Idiomas_VendingRowDeleted(Me, New Idiomas_VendingRowChangeEvent(CType(e.Row,Idiomas_VendingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Idiomas_VendingRowDeleting(Me, New Idiomas_VendingRowChangeEvent(CType(e.Row,Idiomas_VendingRow), e.Action))
        End Sub

        Public Sub RemoveIdiomas_VendingRow(ByVal row As Idiomas_VendingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Idiomas_VendingRow
        Inherits Global.System.Data.DataRow

        Private tableIdiomas_Vending As Idiomas_VendingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIdiomas_Vending = CType(Me.Table,Idiomas_VendingDataTable)
        End Sub
    End Class

    Public Class Idiomas_VendingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Idiomas_VendingRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Idiomas_VendingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Idiomas_VendingRow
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

    Public Delegate Sub IdiomasRowChangeEventHandler(ByVal sender As Object, ByVal e As IdiomasRowChangeEvent)

    Partial Public Class IdiomasDataTable
        Inherits Global.System.Data.TypedTableBase(Of IdiomasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnCodigoIdioma_GMV As Global.System.Data.DataColumn
        Private columnRuta_Bandera_Idioma As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Idiomas"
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

        Public ReadOnly Property CodigoIdioma_GMVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoIdioma_GMV
            End Get
        End Property

        Public ReadOnly Property Ruta_Bandera_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Bandera_Idioma
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As IdiomasRow
            Get
                Return CType(Me.Rows(index),IdiomasRow)
            End Get
        End Property

        Public Event IdiomasRowChanging As IdiomasRowChangeEventHandler

        Public Event IdiomasRowChanged As IdiomasRowChangeEventHandler

        Public Event IdiomasRowDeleting As IdiomasRowChangeEventHandler

        Public Event IdiomasRowDeleted As IdiomasRowChangeEventHandler

        Public Overloads Sub AddIdiomasRow(ByVal row As IdiomasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddIdiomasRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal CodigoIdioma_GMV As String, ByVal Ruta_Bandera_Idioma As String) As IdiomasRow
            Dim rowIdiomasRow As IdiomasRow = CType(Me.NewRow,IdiomasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, CodigoIdioma_GMV, Ruta_Bandera_Idioma}
            rowIdiomasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIdiomasRow)
            Return rowIdiomasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As IdiomasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),IdiomasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IdiomasDataTable = CType(MyBase.Clone,IdiomasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IdiomasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigoIdioma_GMV = MyBase.Columns("CodigoIdioma_GMV")
            Me.columnRuta_Bandera_Idioma = MyBase.Columns("Ruta_Bandera_Idioma")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigoIdioma_GMV = New Global.System.Data.DataColumn("CodigoIdioma_GMV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoIdioma_GMV)
            Me.columnRuta_Bandera_Idioma = New Global.System.Data.DataColumn("Ruta_Bandera_Idioma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Bandera_Idioma)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewIdiomasRow() As IdiomasRow
            Return CType(Me.NewRow,IdiomasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IdiomasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IdiomasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IdiomasRowChanged(Me, New IdiomasRowChangeEvent(CType(e.Row,IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IdiomasRowChanging(Me, New IdiomasRowChangeEvent(CType(e.Row,IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IdiomasRowDeleted(Me, New IdiomasRowChangeEvent(CType(e.Row,IdiomasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IdiomasRowDeleting(Me, New IdiomasRowChangeEvent(CType(e.Row,IdiomasRow), e.Action))
        End Sub

        Public Sub RemoveIdiomasRow(ByVal row As IdiomasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class IdiomasRow
        Inherits Global.System.Data.DataRow
        Private tableIdiomas As IdiomasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIdiomas = CType(Me.Table,IdiomasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIdiomas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIdiomas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableIdiomas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableIdiomas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableIdiomas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIdiomas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableIdiomas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableIdiomas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property CodigoIdioma_GMV() As String
            Get
                Try 
                    Return CType(Me(Me.tableIdiomas.CodigoIdioma_GMVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoIdioma_GMV' in table 'Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIdiomas.CodigoIdioma_GMVColumn) = value
            End Set
        End Property

        Public Function IsCodigoIdioma_GMVNull() As Boolean
            Return Me.IsNull(Me.tableIdiomas.CodigoIdioma_GMVColumn)
        End Function

        Public Sub SetCodigoIdioma_GMVNull()
            Me(Me.tableIdiomas.CodigoIdioma_GMVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Ruta_Bandera_Idioma() As String
            Get
                Try 
                    Return CType(Me(Me.tableIdiomas.Ruta_Bandera_IdiomaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Bandera_Idioma' in table 'Idiomas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIdiomas.Ruta_Bandera_IdiomaColumn) = value
            End Set
        End Property

        Public Function IsRuta_Bandera_IdiomaNull() As Boolean
            Return Me.IsNull(Me.tableIdiomas.Ruta_Bandera_IdiomaColumn)
        End Function

        Public Sub SetRuta_Bandera_IdiomaNull()
            Me(Me.tableIdiomas.Ruta_Bandera_IdiomaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class IdiomasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As IdiomasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As IdiomasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As IdiomasRow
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
