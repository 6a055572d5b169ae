Option Strict Off
Option Explicit On

' DsTyC tables the units entry screen (FormsBasicos UnitsEntryForm) binds, written in the designer's own shape: the second
' dimension values of an article (DTD1_D2) and, below each, its third dimension values (DTD2_D3), related on D2.
' The screen adds a units column per first dimension value at run time.

Partial Public Class DsTyC

    Private tableDTD1_D2 As DTD1_D2DataTable
    Private tableDTD2_D3 As DTD2_D3DataTable
    Private relationDTD1_D2_DTD2_D3 As Global.System.Data.DataRelation

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTD1_D2() As DTD1_D2DataTable
        Get
            Return Me.tableDTD1_D2
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTD2_D3() As DTD2_D3DataTable
        Get
            Return Me.tableDTD2_D3
        End Get
    End Property

    Public Delegate Sub DTD1_D2RowChangeEventHandler(ByVal sender As Object, ByVal e As DTD1_D2RowChangeEvent)

    Public Delegate Sub DTD2_D3RowChangeEventHandler(ByVal sender As Object, ByVal e As DTD2_D3RowChangeEvent)

    Partial Public Class DTD1_D2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTD1_D2Row)
        Private columnD2 As Global.System.Data.DataColumn
        Private columnNomD2 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTD1_D2"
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

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property NomD2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomD2
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTD1_D2Row
            Get
                Return CType(Me.Rows(index),DTD1_D2Row)
            End Get
        End Property

        Public Event DTD1_D2RowChanging As DTD1_D2RowChangeEventHandler

        Public Event DTD1_D2RowChanged As DTD1_D2RowChangeEventHandler

        Public Event DTD1_D2RowDeleting As DTD1_D2RowChangeEventHandler

        Public Event DTD1_D2RowDeleted As DTD1_D2RowChangeEventHandler

        Public Overloads Sub AddDTD1_D2Row(ByVal row As DTD1_D2Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTD1_D2Row(ByVal D2 As Decimal, ByVal NomD2 As String) As DTD1_D2Row
            Dim rowDTD1_D2Row As DTD1_D2Row = CType(Me.NewRow,DTD1_D2Row)
            Dim columnValuesArray() As Object = New Object() {D2, NomD2}
            rowDTD1_D2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTD1_D2Row)
            Return rowDTD1_D2Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTD1_D2DataTable = CType(MyBase.Clone,DTD1_D2DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTD1_D2DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnNomD2 = MyBase.Columns("NomD2")
        End Sub

        Private Sub InitClass()
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnNomD2 = New Global.System.Data.DataColumn("NomD2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomD2)
        End Sub

        Public Function NewDTD1_D2Row() As DTD1_D2Row
            Return CType(Me.NewRow,DTD1_D2Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTD1_D2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTD1_D2Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTD1_D2RowChanged(Me, New DTD1_D2RowChangeEvent(CType(e.Row,DTD1_D2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTD1_D2RowChanging(Me, New DTD1_D2RowChangeEvent(CType(e.Row,DTD1_D2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTD1_D2RowDeleted(Me, New DTD1_D2RowChangeEvent(CType(e.Row,DTD1_D2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTD1_D2RowDeleting(Me, New DTD1_D2RowChangeEvent(CType(e.Row,DTD1_D2Row), e.Action))
        End Sub

        Public Sub RemoveDTD1_D2Row(ByVal row As DTD1_D2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTD1_D2Row
        Inherits Global.System.Data.DataRow
        Private tableDTD1_D2 As DTD1_D2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTD1_D2 = CType(Me.Table,DTD1_D2DataTable)
        End Sub

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTD1_D2.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'DTD1_D2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTD1_D2.D2Column) = value
            End Set
        End Property

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableDTD1_D2.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableDTD1_D2.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property NomD2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTD1_D2.NomD2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomD2' in table 'DTD1_D2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTD1_D2.NomD2Column) = value
            End Set
        End Property

        Public Function IsNomD2Null() As Boolean
            Return Me.IsNull(Me.tableDTD1_D2.NomD2Column)
        End Function

        Public Sub SetNomD2Null()
            Me(Me.tableDTD1_D2.NomD2Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DTD1_D2RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTD1_D2Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTD1_D2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTD1_D2Row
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

    Partial Public Class DTD2_D3DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTD2_D3Row)
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnNomD3 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTD2_D3"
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

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public ReadOnly Property NomD3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomD3
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTD2_D3Row
            Get
                Return CType(Me.Rows(index),DTD2_D3Row)
            End Get
        End Property

        Public Event DTD2_D3RowChanging As DTD2_D3RowChangeEventHandler

        Public Event DTD2_D3RowChanged As DTD2_D3RowChangeEventHandler

        Public Event DTD2_D3RowDeleting As DTD2_D3RowChangeEventHandler

        Public Event DTD2_D3RowDeleted As DTD2_D3RowChangeEventHandler

        Public Overloads Sub AddDTD2_D3Row(ByVal row As DTD2_D3Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTD2_D3Row(ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal NomD3 As String) As DTD2_D3Row
            Dim rowDTD2_D3Row As DTD2_D3Row = CType(Me.NewRow,DTD2_D3Row)
            Dim columnValuesArray() As Object = New Object() {D2, D3, NomD3}
            rowDTD2_D3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTD2_D3Row)
            Return rowDTD2_D3Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTD2_D3DataTable = CType(MyBase.Clone,DTD2_D3DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTD2_D3DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnNomD3 = MyBase.Columns("NomD3")
        End Sub

        Private Sub InitClass()
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnNomD3 = New Global.System.Data.DataColumn("NomD3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomD3)
        End Sub

        Public Function NewDTD2_D3Row() As DTD2_D3Row
            Return CType(Me.NewRow,DTD2_D3Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTD2_D3Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTD2_D3Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTD2_D3RowChanged(Me, New DTD2_D3RowChangeEvent(CType(e.Row,DTD2_D3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTD2_D3RowChanging(Me, New DTD2_D3RowChangeEvent(CType(e.Row,DTD2_D3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTD2_D3RowDeleted(Me, New DTD2_D3RowChangeEvent(CType(e.Row,DTD2_D3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTD2_D3RowDeleting(Me, New DTD2_D3RowChangeEvent(CType(e.Row,DTD2_D3Row), e.Action))
        End Sub

        Public Sub RemoveDTD2_D3Row(ByVal row As DTD2_D3Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTD2_D3Row
        Inherits Global.System.Data.DataRow
        Private tableDTD2_D3 As DTD2_D3DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTD2_D3 = CType(Me.Table,DTD2_D3DataTable)
        End Sub

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTD2_D3.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'DTD2_D3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTD2_D3.D2Column) = value
            End Set
        End Property

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableDTD2_D3.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableDTD2_D3.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTD2_D3.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'DTD2_D3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTD2_D3.D3Column) = value
            End Set
        End Property

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableDTD2_D3.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableDTD2_D3.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property NomD3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTD2_D3.NomD3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomD3' in table 'DTD2_D3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTD2_D3.NomD3Column) = value
            End Set
        End Property

        Public Function IsNomD3Null() As Boolean
            Return Me.IsNull(Me.tableDTD2_D3.NomD3Column)
        End Function

        Public Sub SetNomD3Null()
            Me(Me.tableDTD2_D3.NomD3Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DTD2_D3RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTD2_D3Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTD2_D3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTD2_D3Row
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

    ' The manual TyC labels screen's grid (FormsBackOffice ManualLabelSelectionForm): article code, description and units.
    Private tableEtiquetasManualTYCAux As EtiquetasManualTYCAuxDataTable

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EtiquetasManualTYCAux() As EtiquetasManualTYCAuxDataTable
        Get
            Return Me.tableEtiquetasManualTYCAux
        End Get
    End Property

    Partial Public Class EtiquetasManualTYCAuxDataTable
        Inherits Global.System.Data.TypedTableBase(Of EtiquetasManualTYCAuxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "EtiquetasManualTYCAux"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EtiquetasManualTYCAuxDataTable = CType(MyBase.Clone,EtiquetasManualTYCAuxDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EtiquetasManualTYCAuxDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EtiquetasManualTYCAuxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EtiquetasManualTYCAuxRow)
        End Function
    End Class

    Partial Public Class EtiquetasManualTYCAuxRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
