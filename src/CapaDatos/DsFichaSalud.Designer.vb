Option Strict Off
Option Explicit On

' The typed DataSet DsFichaSalud: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsFichaSalud
    Inherits Global.System.Data.DataSet

    Private tableFichaSalud_Cabecera As FichaSalud_CabeceraDataTable
    Private tableFichaSalud_Preguntas As FichaSalud_PreguntasDataTable
    Private tableFichaSalud_Lineas As FichaSalud_LineasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FichaSalud_Cabecera() As FichaSalud_CabeceraDataTable
        Get
            Return Me.tableFichaSalud_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FichaSalud_Preguntas() As FichaSalud_PreguntasDataTable
        Get
            Return Me.tableFichaSalud_Preguntas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FichaSalud_Lineas() As FichaSalud_LineasDataTable
        Get
            Return Me.tableFichaSalud_Lineas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsFichaSalud = CType(MyBase.Clone,DsFichaSalud)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFichaSalud_Cabecera = CType(MyBase.Tables("FichaSalud_Cabecera"),FichaSalud_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFichaSalud_Cabecera) Is Nothing) Then
                Me.tableFichaSalud_Cabecera.InitVars
            End If
        End If
        Me.tableFichaSalud_Preguntas = CType(MyBase.Tables("FichaSalud_Preguntas"),FichaSalud_PreguntasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFichaSalud_Preguntas) Is Nothing) Then
                Me.tableFichaSalud_Preguntas.InitVars
            End If
        End If
        Me.tableFichaSalud_Lineas = CType(MyBase.Tables("FichaSalud_Lineas"),FichaSalud_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFichaSalud_Lineas) Is Nothing) Then
                Me.tableFichaSalud_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsFichaSalud"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFichaSalud.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFichaSalud_Cabecera = New FichaSalud_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableFichaSalud_Cabecera)
        Me.tableFichaSalud_Preguntas = New FichaSalud_PreguntasDataTable()
        MyBase.Tables.Add(Me.tableFichaSalud_Preguntas)
        Me.tableFichaSalud_Lineas = New FichaSalud_LineasDataTable()
        MyBase.Tables.Add(Me.tableFichaSalud_Lineas)
    End Sub

    Public Delegate Sub FichaSalud_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As FichaSalud_CabeceraRowChangeEvent)

    Public Delegate Sub FichaSalud_PreguntasRowChangeEventHandler(ByVal sender As Object, ByVal e As FichaSalud_PreguntasRowChangeEvent)

    Public Delegate Sub FichaSalud_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As FichaSalud_LineasRowChangeEvent)

    Partial Public Class FichaSalud_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of FichaSalud_CabeceraRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FichaSalud_Cabecera"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As FichaSalud_CabeceraRow
            Get
                Return CType(Me.Rows(index),FichaSalud_CabeceraRow)
            End Get
        End Property

        Public Event FichaSalud_CabeceraRowChanging As FichaSalud_CabeceraRowChangeEventHandler

        Public Event FichaSalud_CabeceraRowChanged As FichaSalud_CabeceraRowChangeEventHandler

        Public Event FichaSalud_CabeceraRowDeleting As FichaSalud_CabeceraRowChangeEventHandler

        Public Event FichaSalud_CabeceraRowDeleted As FichaSalud_CabeceraRowChangeEventHandler

        Public Overloads Sub AddFichaSalud_CabeceraRow(ByVal row As FichaSalud_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFichaSalud_CabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As FichaSalud_CabeceraRow
            Dim rowFichaSalud_CabeceraRow As FichaSalud_CabeceraRow = CType(Me.NewRow,FichaSalud_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowFichaSalud_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFichaSalud_CabeceraRow)
            Return rowFichaSalud_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As FichaSalud_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),FichaSalud_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FichaSalud_CabeceraDataTable = CType(MyBase.Clone,FichaSalud_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FichaSalud_CabeceraDataTable()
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

        Public Function NewFichaSalud_CabeceraRow() As FichaSalud_CabeceraRow
            Return CType(Me.NewRow,FichaSalud_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FichaSalud_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FichaSalud_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FichaSalud_CabeceraRowChanged(Me, New FichaSalud_CabeceraRowChangeEvent(CType(e.Row,FichaSalud_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FichaSalud_CabeceraRowChanging(Me, New FichaSalud_CabeceraRowChangeEvent(CType(e.Row,FichaSalud_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FichaSalud_CabeceraRowDeleted(Me, New FichaSalud_CabeceraRowChangeEvent(CType(e.Row,FichaSalud_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FichaSalud_CabeceraRowDeleting(Me, New FichaSalud_CabeceraRowChangeEvent(CType(e.Row,FichaSalud_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveFichaSalud_CabeceraRow(ByVal row As FichaSalud_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FichaSalud_CabeceraRow
        Inherits Global.System.Data.DataRow
        Private tableFichaSalud_Cabecera As FichaSalud_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFichaSalud_Cabecera = CType(Me.Table,FichaSalud_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'FichaSalud_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Cabecera.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableFichaSalud_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'FichaSalud_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableFichaSalud_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class FichaSalud_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FichaSalud_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FichaSalud_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FichaSalud_CabeceraRow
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

    Partial Public Class FichaSalud_PreguntasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FichaSalud_PreguntasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnPregunta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FichaSalud_Preguntas"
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

        Public ReadOnly Property PreguntaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FichaSalud_PreguntasRow
            Get
                Return CType(Me.Rows(index),FichaSalud_PreguntasRow)
            End Get
        End Property

        Public Event FichaSalud_PreguntasRowChanging As FichaSalud_PreguntasRowChangeEventHandler

        Public Event FichaSalud_PreguntasRowChanged As FichaSalud_PreguntasRowChangeEventHandler

        Public Event FichaSalud_PreguntasRowDeleting As FichaSalud_PreguntasRowChangeEventHandler

        Public Event FichaSalud_PreguntasRowDeleted As FichaSalud_PreguntasRowChangeEventHandler

        Public Overloads Sub AddFichaSalud_PreguntasRow(ByVal row As FichaSalud_PreguntasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFichaSalud_PreguntasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Pregunta As String) As FichaSalud_PreguntasRow
            Dim rowFichaSalud_PreguntasRow As FichaSalud_PreguntasRow = CType(Me.NewRow,FichaSalud_PreguntasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Pregunta}
            rowFichaSalud_PreguntasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFichaSalud_PreguntasRow)
            Return rowFichaSalud_PreguntasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As FichaSalud_PreguntasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),FichaSalud_PreguntasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FichaSalud_PreguntasDataTable = CType(MyBase.Clone,FichaSalud_PreguntasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FichaSalud_PreguntasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnPregunta = MyBase.Columns("Pregunta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnPregunta = New Global.System.Data.DataColumn("Pregunta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewFichaSalud_PreguntasRow() As FichaSalud_PreguntasRow
            Return CType(Me.NewRow,FichaSalud_PreguntasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FichaSalud_PreguntasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FichaSalud_PreguntasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FichaSalud_PreguntasRowChanged(Me, New FichaSalud_PreguntasRowChangeEvent(CType(e.Row,FichaSalud_PreguntasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FichaSalud_PreguntasRowChanging(Me, New FichaSalud_PreguntasRowChangeEvent(CType(e.Row,FichaSalud_PreguntasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FichaSalud_PreguntasRowDeleted(Me, New FichaSalud_PreguntasRowChangeEvent(CType(e.Row,FichaSalud_PreguntasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FichaSalud_PreguntasRowDeleting(Me, New FichaSalud_PreguntasRowChangeEvent(CType(e.Row,FichaSalud_PreguntasRow), e.Action))
        End Sub

        Public Sub RemoveFichaSalud_PreguntasRow(ByVal row As FichaSalud_PreguntasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FichaSalud_PreguntasRow
        Inherits Global.System.Data.DataRow
        Private tableFichaSalud_Preguntas As FichaSalud_PreguntasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFichaSalud_Preguntas = CType(Me.Table,FichaSalud_PreguntasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Preguntas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'FichaSalud_Preguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Preguntas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Preguntas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableFichaSalud_Preguntas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Preguntas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'FichaSalud_Preguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Preguntas.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Preguntas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableFichaSalud_Preguntas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Pregunta() As String
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Preguntas.PreguntaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta' in table 'FichaSalud_Preguntas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Preguntas.PreguntaColumn) = value
            End Set
        End Property

        Public Function IsPreguntaNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Preguntas.PreguntaColumn)
        End Function

        Public Sub SetPreguntaNull()
            Me(Me.tableFichaSalud_Preguntas.PreguntaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class FichaSalud_PreguntasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FichaSalud_PreguntasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FichaSalud_PreguntasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FichaSalud_PreguntasRow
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

    Partial Public Class FichaSalud_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of FichaSalud_LineasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNlinea As Global.System.Data.DataColumn
        Private columnCod_Cliente As Global.System.Data.DataColumn
        Private columnPregunta As Global.System.Data.DataColumn
        Private columnRespuesta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FichaSalud_Lineas"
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

        Public ReadOnly Property NlineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNlinea
            End Get
        End Property

        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Cliente
            End Get
        End Property

        Public ReadOnly Property PreguntaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPregunta
            End Get
        End Property

        Public ReadOnly Property RespuestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FichaSalud_LineasRow
            Get
                Return CType(Me.Rows(index),FichaSalud_LineasRow)
            End Get
        End Property

        Public Event FichaSalud_LineasRowChanging As FichaSalud_LineasRowChangeEventHandler

        Public Event FichaSalud_LineasRowChanged As FichaSalud_LineasRowChangeEventHandler

        Public Event FichaSalud_LineasRowDeleting As FichaSalud_LineasRowChangeEventHandler

        Public Event FichaSalud_LineasRowDeleted As FichaSalud_LineasRowChangeEventHandler

        Public Overloads Sub AddFichaSalud_LineasRow(ByVal row As FichaSalud_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFichaSalud_LineasRow(ByVal Codigo As Decimal, ByVal Nlinea As Decimal, ByVal Cod_Cliente As Decimal, ByVal Pregunta As String, ByVal Respuesta As String) As FichaSalud_LineasRow
            Dim rowFichaSalud_LineasRow As FichaSalud_LineasRow = CType(Me.NewRow,FichaSalud_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nlinea, Cod_Cliente, Pregunta, Respuesta}
            rowFichaSalud_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFichaSalud_LineasRow)
            Return rowFichaSalud_LineasRow
        End Function

        Public Function FindByCodigoCod_ClienteNlinea(ByVal Codigo As Decimal, ByVal Cod_Cliente As Decimal, ByVal Nlinea As Decimal) As FichaSalud_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Cod_Cliente, Nlinea}),FichaSalud_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FichaSalud_LineasDataTable = CType(MyBase.Clone,FichaSalud_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FichaSalud_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNlinea = MyBase.Columns("Nlinea")
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnPregunta = MyBase.Columns("Pregunta")
            Me.columnRespuesta = MyBase.Columns("Respuesta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNlinea = New Global.System.Data.DataColumn("Nlinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNlinea)
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnPregunta = New Global.System.Data.DataColumn("Pregunta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPregunta)
            Me.columnRespuesta = New Global.System.Data.DataColumn("Respuesta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnCod_Cliente, Me.columnNlinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCod_Cliente.AllowDBNull = false
            Me.columnNlinea.AllowDBNull = false
        End Sub

        Public Function NewFichaSalud_LineasRow() As FichaSalud_LineasRow
            Return CType(Me.NewRow,FichaSalud_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FichaSalud_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FichaSalud_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FichaSalud_LineasRowChanged(Me, New FichaSalud_LineasRowChangeEvent(CType(e.Row,FichaSalud_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FichaSalud_LineasRowChanging(Me, New FichaSalud_LineasRowChangeEvent(CType(e.Row,FichaSalud_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FichaSalud_LineasRowDeleted(Me, New FichaSalud_LineasRowChangeEvent(CType(e.Row,FichaSalud_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FichaSalud_LineasRowDeleting(Me, New FichaSalud_LineasRowChangeEvent(CType(e.Row,FichaSalud_LineasRow), e.Action))
        End Sub

        Public Sub RemoveFichaSalud_LineasRow(ByVal row As FichaSalud_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FichaSalud_LineasRow
        Inherits Global.System.Data.DataRow
        Private tableFichaSalud_Lineas As FichaSalud_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFichaSalud_Lineas = CType(Me.Table,FichaSalud_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'FichaSalud_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Lineas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableFichaSalud_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nlinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Lineas.NlineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nlinea' in table 'FichaSalud_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Lineas.NlineaColumn) = value
            End Set
        End Property

        Public Function IsNlineaNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Lineas.NlineaColumn)
        End Function

        Public Sub SetNlineaNull()
            Me(Me.tableFichaSalud_Lineas.NlineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Cod_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Lineas.Cod_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Cliente' in table 'FichaSalud_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Lineas.Cod_ClienteColumn) = value
            End Set
        End Property

        Public Function IsCod_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Lineas.Cod_ClienteColumn)
        End Function

        Public Sub SetCod_ClienteNull()
            Me(Me.tableFichaSalud_Lineas.Cod_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Pregunta() As String
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Lineas.PreguntaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pregunta' in table 'FichaSalud_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Lineas.PreguntaColumn) = value
            End Set
        End Property

        Public Function IsPreguntaNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Lineas.PreguntaColumn)
        End Function

        Public Sub SetPreguntaNull()
            Me(Me.tableFichaSalud_Lineas.PreguntaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta() As String
            Get
                Try 
                    Return CType(Me(Me.tableFichaSalud_Lineas.RespuestaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta' in table 'FichaSalud_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFichaSalud_Lineas.RespuestaColumn) = value
            End Set
        End Property

        Public Function IsRespuestaNull() As Boolean
            Return Me.IsNull(Me.tableFichaSalud_Lineas.RespuestaColumn)
        End Function

        Public Sub SetRespuestaNull()
            Me(Me.tableFichaSalud_Lineas.RespuestaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class FichaSalud_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FichaSalud_LineasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FichaSalud_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FichaSalud_LineasRow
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
