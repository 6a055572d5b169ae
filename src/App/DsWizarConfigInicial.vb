Option Strict Off
Option Explicit On

' The typed DataSet DsWizarConfigInicial: the rows the first-run set-up wizard's pages show (EmployeeSetupPage:
' the employees, code and name), in memory. FormsUtilidades is the point of sale's own namespace, the one its resources carry.
Namespace FormsUtilidades

Partial Public Class DsWizarConfigInicial
    Inherits Global.System.Data.DataSet

    Private tableDtDatosPantalla As DtDatosPantallaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDatosPantalla() As DtDatosPantallaDataTable
        Get
            Return Me.tableDtDatosPantalla
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsWizarConfigInicial = CType(MyBase.Clone,DsWizarConfigInicial)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtDatosPantalla = CType(MyBase.Tables("DtDatosPantalla"),DtDatosPantallaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDatosPantalla) Is Nothing) Then
                Me.tableDtDatosPantalla.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsWizarConfigInicial"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsWizarConfigInicial.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtDatosPantalla = New DtDatosPantallaDataTable()
        MyBase.Tables.Add(Me.tableDtDatosPantalla)
    End Sub

    Public Delegate Sub DtDatosPantallaRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDatosPantallaRowChangeEvent)

    Partial Public Class DtDatosPantallaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDatosPantallaRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDatosPantalla"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDatosPantallaRow
            Get
                Return CType(Me.Rows(index),DtDatosPantallaRow)
            End Get
        End Property

        Public Event DtDatosPantallaRowChanging As DtDatosPantallaRowChangeEventHandler

        Public Event DtDatosPantallaRowChanged As DtDatosPantallaRowChangeEventHandler

        Public Event DtDatosPantallaRowDeleting As DtDatosPantallaRowChangeEventHandler

        Public Event DtDatosPantallaRowDeleted As DtDatosPantallaRowChangeEventHandler

        Public Overloads Sub AddDtDatosPantallaRow(ByVal row As DtDatosPantallaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDatosPantallaRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As DtDatosPantallaRow
            Dim rowDtDatosPantallaRow As DtDatosPantallaRow = CType(Me.NewRow,DtDatosPantallaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowDtDatosPantallaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDatosPantallaRow)
            Return rowDtDatosPantallaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDatosPantallaDataTable = CType(MyBase.Clone,DtDatosPantallaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDatosPantallaDataTable()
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
        End Sub

        Public Function NewDtDatosPantallaRow() As DtDatosPantallaRow
            Return CType(Me.NewRow,DtDatosPantallaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDatosPantallaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDatosPantallaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDatosPantallaRowChanged(Me, New DtDatosPantallaRowChangeEvent(CType(e.Row,DtDatosPantallaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDatosPantallaRowChanging(Me, New DtDatosPantallaRowChangeEvent(CType(e.Row,DtDatosPantallaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDatosPantallaRowDeleted(Me, New DtDatosPantallaRowChangeEvent(CType(e.Row,DtDatosPantallaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDatosPantallaRowDeleting(Me, New DtDatosPantallaRowChangeEvent(CType(e.Row,DtDatosPantallaRow), e.Action))
        End Sub

        Public Sub RemoveDtDatosPantallaRow(ByVal row As DtDatosPantallaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDatosPantallaRow
        Inherits Global.System.Data.DataRow
        Private tableDtDatosPantalla As DtDatosPantallaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDatosPantalla = CType(Me.Table,DtDatosPantallaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDatosPantalla.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtDatosPantalla' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDatosPantalla.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtDatosPantalla.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtDatosPantalla.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDatosPantalla.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtDatosPantalla' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDatosPantalla.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtDatosPantalla.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtDatosPantalla.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DtDatosPantallaRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DtDatosPantallaRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDatosPantallaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDatosPantallaRow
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

End Namespace
