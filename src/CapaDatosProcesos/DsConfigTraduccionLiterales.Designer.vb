Option Strict Off
Option Explicit On

' The typed DataSet DsConfigTraduccionLiterales: the SyleNex (Customer & Food) app literals of a language with
' their translation (db table TraducCustomerAndFood), as SyleNexPublisher sends them.
Partial Public Class DsConfigTraduccionLiterales
    Inherits Global.System.Data.DataSet

    Private tableTraduccionLiterales As TraduccionLiteralesDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TraduccionLiterales() As TraduccionLiteralesDataTable
        Get
            Return Me.tableTraduccionLiterales
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigTraduccionLiterales = CType(MyBase.Clone,DsConfigTraduccionLiterales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTraduccionLiterales = CType(MyBase.Tables("TraduccionLiterales"),TraduccionLiteralesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraduccionLiterales) Is Nothing) Then
                Me.tableTraduccionLiterales.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigTraduccionLiterales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigTraduccionLiterales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTraduccionLiterales = New TraduccionLiteralesDataTable()
        MyBase.Tables.Add(Me.tableTraduccionLiterales)
    End Sub

    Public Delegate Sub TraduccionLiteralesRowChangeEventHandler(ByVal sender As Object, ByVal e As TraduccionLiteralesRowChangeEvent)

    Partial Public Class TraduccionLiteralesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TraduccionLiteralesRow)
        Private columnCodigo_Idioma As Global.System.Data.DataColumn
        Private columnId As Global.System.Data.DataColumn
        Private columnLiteral As Global.System.Data.DataColumn
        Private columnTraduccion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TraduccionLiterales"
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

        Public ReadOnly Property Codigo_IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Idioma
            End Get
        End Property

        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property

        Public ReadOnly Property LiteralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiteral
            End Get
        End Property

        Public ReadOnly Property TraduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraduccion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TraduccionLiteralesRow
            Get
                Return CType(Me.Rows(index),TraduccionLiteralesRow)
            End Get
        End Property

        Public Event TraduccionLiteralesRowChanging As TraduccionLiteralesRowChangeEventHandler

        Public Event TraduccionLiteralesRowChanged As TraduccionLiteralesRowChangeEventHandler

        Public Event TraduccionLiteralesRowDeleting As TraduccionLiteralesRowChangeEventHandler

        Public Event TraduccionLiteralesRowDeleted As TraduccionLiteralesRowChangeEventHandler

        Public Overloads Sub AddTraduccionLiteralesRow(ByVal row As TraduccionLiteralesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTraduccionLiteralesRow(ByVal Codigo_Idioma As Decimal, ByVal Id As Decimal, ByVal Literal As String, ByVal Traduccion As String) As TraduccionLiteralesRow
            Dim rowTraduccionLiteralesRow As TraduccionLiteralesRow = CType(Me.NewRow,TraduccionLiteralesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo_Idioma, Id, Literal, Traduccion}
            rowTraduccionLiteralesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTraduccionLiteralesRow)
            Return rowTraduccionLiteralesRow
        End Function

        Public Function FindByCodigo_IdiomaId(ByVal Codigo_Idioma As Decimal, ByVal Id As Decimal) As TraduccionLiteralesRow
            Return CType(Me.Rows.Find(New Object() {Codigo_Idioma, Id}),TraduccionLiteralesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TraduccionLiteralesDataTable = CType(MyBase.Clone,TraduccionLiteralesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TraduccionLiteralesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo_Idioma = MyBase.Columns("Codigo_Idioma")
            Me.columnId = MyBase.Columns("Id")
            Me.columnLiteral = MyBase.Columns("Literal")
            Me.columnTraduccion = MyBase.Columns("Traduccion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo_Idioma = New Global.System.Data.DataColumn("Codigo_Idioma", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Idioma)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnLiteral = New Global.System.Data.DataColumn("Literal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiteral)
            Me.columnTraduccion = New Global.System.Data.DataColumn("Traduccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraduccion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo_Idioma, Me.columnId}, true))
            Me.columnCodigo_Idioma.AllowDBNull = false
            Me.columnId.AllowDBNull = false
        End Sub

        Public Function NewTraduccionLiteralesRow() As TraduccionLiteralesRow
            Return CType(Me.NewRow,TraduccionLiteralesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TraduccionLiteralesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TraduccionLiteralesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TraduccionLiteralesRowChanged(Me, New TraduccionLiteralesRowChangeEvent(CType(e.Row,TraduccionLiteralesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TraduccionLiteralesRowChanging(Me, New TraduccionLiteralesRowChangeEvent(CType(e.Row,TraduccionLiteralesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TraduccionLiteralesRowDeleted(Me, New TraduccionLiteralesRowChangeEvent(CType(e.Row,TraduccionLiteralesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TraduccionLiteralesRowDeleting(Me, New TraduccionLiteralesRowChangeEvent(CType(e.Row,TraduccionLiteralesRow), e.Action))
        End Sub

        Public Sub RemoveTraduccionLiteralesRow(ByVal row As TraduccionLiteralesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TraduccionLiteralesRow
        Inherits Global.System.Data.DataRow
        Private tableTraduccionLiterales As TraduccionLiteralesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTraduccionLiterales = CType(Me.Table,TraduccionLiteralesDataTable)
        End Sub

        Public Property Codigo_Idioma() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraduccionLiterales.Codigo_IdiomaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Idioma' in table 'TraduccionLiterales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraduccionLiterales.Codigo_IdiomaColumn) = value
            End Set
        End Property

        Public Function IsCodigo_IdiomaNull() As Boolean
            Return Me.IsNull(Me.tableTraduccionLiterales.Codigo_IdiomaColumn)
        End Function

        Public Sub SetCodigo_IdiomaNull()
            Me(Me.tableTraduccionLiterales.Codigo_IdiomaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Id() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraduccionLiterales.IdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id' in table 'TraduccionLiterales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraduccionLiterales.IdColumn) = value
            End Set
        End Property

        Public Function IsIdNull() As Boolean
            Return Me.IsNull(Me.tableTraduccionLiterales.IdColumn)
        End Function

        Public Sub SetIdNull()
            Me(Me.tableTraduccionLiterales.IdColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Literal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraduccionLiterales.LiteralColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Literal' in table 'TraduccionLiterales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraduccionLiterales.LiteralColumn) = value
            End Set
        End Property

        Public Function IsLiteralNull() As Boolean
            Return Me.IsNull(Me.tableTraduccionLiterales.LiteralColumn)
        End Function

        Public Sub SetLiteralNull()
            Me(Me.tableTraduccionLiterales.LiteralColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Traduccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraduccionLiterales.TraduccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Traduccion' in table 'TraduccionLiterales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraduccionLiterales.TraduccionColumn) = value
            End Set
        End Property

        Public Function IsTraduccionNull() As Boolean
            Return Me.IsNull(Me.tableTraduccionLiterales.TraduccionColumn)
        End Function

        Public Sub SetTraduccionNull()
            Me(Me.tableTraduccionLiterales.TraduccionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class TraduccionLiteralesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As TraduccionLiteralesRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TraduccionLiteralesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TraduccionLiteralesRow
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
