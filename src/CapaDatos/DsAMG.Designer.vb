Option Strict Off
Option Explicit On

' Typed DataSet DsAMG, written in the designer's own shape;
' its tables and columns are those FormsBasicos's GraphicsAssignmentForm and App's MultipleGraphicsAssignmentForm (a table of the form, not of the database) bind and read.

Partial Public Class DsAMG
    Inherits Global.System.Data.DataSet

    Private tableDTAMG As DTAMGDataTable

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
    Public ReadOnly Property DTAMG() As DTAMGDataTable
        Get
            Return Me.tableDTAMG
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
        Dim cln As DsAMG = CType(MyBase.Clone,DsAMG)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDTAMG = CType(MyBase.Tables("DTAMG"),DTAMGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTAMG) Is Nothing) Then
                Me.tableDTAMG.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsAMG"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsAMG.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTAMG = New DTAMGDataTable()
        MyBase.Tables.Add(Me.tableDTAMG)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DTAMGRowChangeEventHandler(ByVal sender As Object, ByVal e As DTAMGRowChangeEvent)

    Partial Public Class DTAMGDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTAMGRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnModificado As Global.System.Data.DataColumn

        Private columnGr_Actual As Global.System.Data.DataColumn

        Private columnGr_Nuevo As Global.System.Data.DataColumn

        Private columnTxt1 As Global.System.Data.DataColumn

        Private columnTxt2 As Global.System.Data.DataColumn

        Private columnTxt3 As Global.System.Data.DataColumn

        Private columnErroneo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTAMG"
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

        Public ReadOnly Property ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModificado
            End Get
        End Property

        Public ReadOnly Property Gr_ActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGr_Actual
            End Get
        End Property

        Public ReadOnly Property Gr_NuevoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGr_Nuevo
            End Get
        End Property

        Public ReadOnly Property Txt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt1
            End Get
        End Property

        Public ReadOnly Property Txt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt2
            End Get
        End Property

        Public ReadOnly Property Txt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt3
            End Get
        End Property

        Public ReadOnly Property ErroneoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErroneo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTAMGRow
            Get
                Return CType(Me.Rows(index),DTAMGRow)
            End Get
        End Property

        Public Event DTAMGRowChanging As DTAMGRowChangeEventHandler

        Public Event DTAMGRowChanged As DTAMGRowChangeEventHandler

        Public Event DTAMGRowDeleting As DTAMGRowChangeEventHandler

        Public Event DTAMGRowDeleted As DTAMGRowChangeEventHandler

        Public Overloads Sub AddDTAMGRow(ByVal row As DTAMGRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTAMGRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Modificado As Boolean, ByVal Gr_Actual As String, ByVal Gr_Nuevo As String, ByVal Txt1 As String, ByVal Txt2 As String, ByVal Txt3 As String, ByVal Erroneo As Boolean) As DTAMGRow
            Dim rowDTAMGRow As DTAMGRow = CType(Me.NewRow,DTAMGRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Modificado, Gr_Actual, Gr_Nuevo, Txt1, Txt2, Txt3, Erroneo}
            rowDTAMGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTAMGRow)
            Return rowDTAMGRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DTAMGRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DTAMGRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTAMGDataTable = CType(MyBase.Clone,DTAMGDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTAMGDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnModificado = MyBase.Columns("Modificado")
            Me.columnGr_Actual = MyBase.Columns("Gr_Actual")
            Me.columnGr_Nuevo = MyBase.Columns("Gr_Nuevo")
            Me.columnTxt1 = MyBase.Columns("Txt1")
            Me.columnTxt2 = MyBase.Columns("Txt2")
            Me.columnTxt3 = MyBase.Columns("Txt3")
            Me.columnErroneo = MyBase.Columns("Erroneo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnModificado = New Global.System.Data.DataColumn("Modificado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModificado)
            Me.columnGr_Actual = New Global.System.Data.DataColumn("Gr_Actual", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGr_Actual)
            Me.columnGr_Nuevo = New Global.System.Data.DataColumn("Gr_Nuevo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGr_Nuevo)
            Me.columnTxt1 = New Global.System.Data.DataColumn("Txt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxt1)
            Me.columnTxt2 = New Global.System.Data.DataColumn("Txt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxt2)
            Me.columnTxt3 = New Global.System.Data.DataColumn("Txt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxt3)
            Me.columnErroneo = New Global.System.Data.DataColumn("Erroneo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErroneo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewDTAMGRow() As DTAMGRow
            Return CType(Me.NewRow,DTAMGRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTAMGRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTAMGRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTAMGRowChanged(Me, New DTAMGRowChangeEvent(CType(e.Row,DTAMGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTAMGRowChanging(Me, New DTAMGRowChangeEvent(CType(e.Row,DTAMGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTAMGRowDeleted(Me, New DTAMGRowChangeEvent(CType(e.Row,DTAMGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTAMGRowDeleting(Me, New DTAMGRowChangeEvent(CType(e.Row,DTAMGRow), e.Action))
        End Sub

        Public Sub RemoveDTAMGRow(ByVal row As DTAMGRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTAMGRow
        Inherits Global.System.Data.DataRow

        Private tableDTAMG As DTAMGDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTAMG = CType(Me.Table,DTAMGDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableDTAMG.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableDTAMG.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTAMG.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTAMG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTAMG.DescripcionColumn) = value
            End Set
        End Property

        Public Property Modificado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTAMG.ModificadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modificado' in table 'DTAMG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTAMG.ModificadoColumn) = value
            End Set
        End Property

        Public Property Gr_Actual() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTAMG.Gr_ActualColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gr_Actual' in table 'DTAMG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTAMG.Gr_ActualColumn) = value
            End Set
        End Property

        Public Property Gr_Nuevo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTAMG.Gr_NuevoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gr_Nuevo' in table 'DTAMG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTAMG.Gr_NuevoColumn) = value
            End Set
        End Property

        Public Property Txt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTAMG.Txt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Txt1' in table 'DTAMG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTAMG.Txt1Column) = value
            End Set
        End Property

        Public Property Txt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTAMG.Txt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Txt2' in table 'DTAMG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTAMG.Txt2Column) = value
            End Set
        End Property

        Public Property Txt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTAMG.Txt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Txt3' in table 'DTAMG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTAMG.Txt3Column) = value
            End Set
        End Property

        Public Property Erroneo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTAMG.ErroneoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Erroneo' in table 'DTAMG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTAMG.ErroneoColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTAMG.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTAMG.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsModificadoNull() As Boolean
            Return Me.IsNull(Me.tableDTAMG.ModificadoColumn)
        End Function

        Public Sub SetModificadoNull()
            Me(Me.tableDTAMG.ModificadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGr_ActualNull() As Boolean
            Return Me.IsNull(Me.tableDTAMG.Gr_ActualColumn)
        End Function

        Public Sub SetGr_ActualNull()
            Me(Me.tableDTAMG.Gr_ActualColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGr_NuevoNull() As Boolean
            Return Me.IsNull(Me.tableDTAMG.Gr_NuevoColumn)
        End Function

        Public Sub SetGr_NuevoNull()
            Me(Me.tableDTAMG.Gr_NuevoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTxt1Null() As Boolean
            Return Me.IsNull(Me.tableDTAMG.Txt1Column)
        End Function

        Public Sub SetTxt1Null()
            Me(Me.tableDTAMG.Txt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTxt2Null() As Boolean
            Return Me.IsNull(Me.tableDTAMG.Txt2Column)
        End Function

        Public Sub SetTxt2Null()
            Me(Me.tableDTAMG.Txt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTxt3Null() As Boolean
            Return Me.IsNull(Me.tableDTAMG.Txt3Column)
        End Function

        Public Sub SetTxt3Null()
            Me(Me.tableDTAMG.Txt3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsErroneoNull() As Boolean
            Return Me.IsNull(Me.tableDTAMG.ErroneoColumn)
        End Function

        Public Sub SetErroneoNull()
            Me(Me.tableDTAMG.ErroneoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTAMGRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DTAMGRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTAMGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTAMGRow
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
