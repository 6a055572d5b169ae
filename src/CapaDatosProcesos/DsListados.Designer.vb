Option Strict Off
Option Explicit On

' DsListados: a typed DataSet of the listings. Its tables and
' columns are the ones its callers fill and read, written in the designer's own shape.

Partial Public Class DsListados
    Inherits Global.System.Data.DataSet

    Private tableDtComprasTyC As DtComprasTyCDataTable

    Private tableDtComparativaPLU As DtComparativaPLUDataTable

    Private tableDtComparativaPLUTic As DtComparativaPLUTicDataTable

    Private tableDtFPEfectivo As DtFPEfectivoDataTable

    Private tableDtFraSustitutivas As DtFraSustitutivasDataTable

    Private tableDtFraSustitutivasDetalle As DtFraSustitutivasDetalleDataTable

    Private tableDtSeguimiento1 As DtSeguimiento1DataTable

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
    Public ReadOnly Property DtComprasTyC() As DtComprasTyCDataTable
        Get
            Return Me.tableDtComprasTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtComparativaPLU() As DtComparativaPLUDataTable
        Get
            Return Me.tableDtComparativaPLU
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtComparativaPLUTic() As DtComparativaPLUTicDataTable
        Get
            Return Me.tableDtComparativaPLUTic
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtFPEfectivo() As DtFPEfectivoDataTable
        Get
            Return Me.tableDtFPEfectivo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtFraSustitutivas() As DtFraSustitutivasDataTable
        Get
            Return Me.tableDtFraSustitutivas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtFraSustitutivasDetalle() As DtFraSustitutivasDetalleDataTable
        Get
            Return Me.tableDtFraSustitutivasDetalle
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSeguimiento1() As DtSeguimiento1DataTable
        Get
            Return Me.tableDtSeguimiento1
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
        Dim cln As DsListados = CType(MyBase.Clone,DsListados)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtComprasTyC = CType(MyBase.Tables("DtComprasTyC"),DtComprasTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtComprasTyC) Is Nothing) Then
                Me.tableDtComprasTyC.InitVars
            End If
        End If
        Me.tableDtComparativaPLU = CType(MyBase.Tables("DtComparativaPLU"),DtComparativaPLUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtComparativaPLU) Is Nothing) Then
                Me.tableDtComparativaPLU.InitVars
            End If
        End If
        Me.tableDtComparativaPLUTic = CType(MyBase.Tables("DtComparativaPLUTic"),DtComparativaPLUTicDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtComparativaPLUTic) Is Nothing) Then
                Me.tableDtComparativaPLUTic.InitVars
            End If
        End If
        Me.tableDtFPEfectivo = CType(MyBase.Tables("DtFPEfectivo"),DtFPEfectivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtFPEfectivo) Is Nothing) Then
                Me.tableDtFPEfectivo.InitVars
            End If
        End If
        Me.tableDtFraSustitutivas = CType(MyBase.Tables("DtFraSustitutivas"),DtFraSustitutivasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtFraSustitutivas) Is Nothing) Then
                Me.tableDtFraSustitutivas.InitVars
            End If
        End If
        Me.tableDtFraSustitutivasDetalle = CType(MyBase.Tables("DtFraSustitutivasDetalle"),DtFraSustitutivasDetalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtFraSustitutivasDetalle) Is Nothing) Then
                Me.tableDtFraSustitutivasDetalle.InitVars
            End If
        End If
        Me.tableDtSeguimiento1 = CType(MyBase.Tables("DtSeguimiento1"),DtSeguimiento1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSeguimiento1) Is Nothing) Then
                Me.tableDtSeguimiento1.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsListados"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsListados.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtComprasTyC = New DtComprasTyCDataTable()
        MyBase.Tables.Add(Me.tableDtComprasTyC)
        Me.tableDtComparativaPLU = New DtComparativaPLUDataTable()
        MyBase.Tables.Add(Me.tableDtComparativaPLU)
        Me.tableDtComparativaPLUTic = New DtComparativaPLUTicDataTable()
        MyBase.Tables.Add(Me.tableDtComparativaPLUTic)
        Me.tableDtFPEfectivo = New DtFPEfectivoDataTable()
        MyBase.Tables.Add(Me.tableDtFPEfectivo)
        Me.tableDtFraSustitutivas = New DtFraSustitutivasDataTable()
        MyBase.Tables.Add(Me.tableDtFraSustitutivas)
        Me.tableDtFraSustitutivasDetalle = New DtFraSustitutivasDetalleDataTable()
        MyBase.Tables.Add(Me.tableDtFraSustitutivasDetalle)
        Me.tableDtSeguimiento1 = New DtSeguimiento1DataTable()
        MyBase.Tables.Add(Me.tableDtSeguimiento1)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DtComprasTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DtComprasTyCRowChangeEvent)

    Public Delegate Sub DtComparativaPLURowChangeEventHandler(ByVal sender As Object, ByVal e As DtComparativaPLURowChangeEvent)

    Public Delegate Sub DtComparativaPLUTicRowChangeEventHandler(ByVal sender As Object, ByVal e As DtComparativaPLUTicRowChangeEvent)

    Public Delegate Sub DtFPEfectivoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtFPEfectivoRowChangeEvent)

    Public Delegate Sub DtFraSustitutivasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtFraSustitutivasRowChangeEvent)

    Public Delegate Sub DtFraSustitutivasDetalleRowChangeEventHandler(ByVal sender As Object, ByVal e As DtFraSustitutivasDetalleRowChangeEvent)

    Public Delegate Sub DtSeguimiento1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtSeguimiento1RowChangeEvent)

    Partial Public Class DtComprasTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtComprasTyCRow)

        Private columnTemporada As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnExpr1 As Global.System.Data.DataColumn

        Private columnExpr2 As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnCodFamilia As Global.System.Data.DataColumn

        Private columnProveedor_Por_Defecto As Global.System.Data.DataColumn

        Private columnCodSubfamilia As Global.System.Data.DataColumn

        Private columnDescFam As Global.System.Data.DataColumn

        Private columnDescSubFam As Global.System.Data.DataColumn

        Private columnCod_Proveedor As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtComprasTyC"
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

        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property

        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property Proveedor_Por_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Por_Defecto
            End Get
        End Property

        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property

        Public ReadOnly Property DescFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescFam
            End Get
        End Property

        Public ReadOnly Property DescSubFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescSubFam
            End Get
        End Property

        Public ReadOnly Property Cod_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Proveedor
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtComprasTyCRow
            Get
                Return CType(Me.Rows(index),DtComprasTyCRow)
            End Get
        End Property

        Public Event DtComprasTyCRowChanging As DtComprasTyCRowChangeEventHandler

        Public Event DtComprasTyCRowChanged As DtComprasTyCRowChangeEventHandler

        Public Event DtComprasTyCRowDeleting As DtComprasTyCRowChangeEventHandler

        Public Event DtComprasTyCRowDeleted As DtComprasTyCRowChangeEventHandler

        Public Overloads Sub AddDtComprasTyCRow(ByVal row As DtComprasTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtComprasTyCRow(ByVal Temporada As String, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Nombre As String, ByVal Expr1 As String, ByVal Expr2 As String, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal CodFamilia As String, ByVal Proveedor_Por_Defecto As String, ByVal CodSubfamilia As String, ByVal DescFam As String, ByVal DescSubFam As String, ByVal Cod_Proveedor As Decimal, ByVal Uds As Decimal, ByVal Total As Decimal) As DtComprasTyCRow
            Dim rowDtComprasTyCRow As DtComprasTyCRow = CType(Me.NewRow,DtComprasTyCRow)
            Dim columnValuesArray() As Object = New Object() {Temporada, Unidades, Total_Con_Rec_Dto, Nombre, Expr1, Expr2, Fecha, PLU, CodFamilia, Proveedor_Por_Defecto, CodSubfamilia, DescFam, DescSubFam, Cod_Proveedor, Uds, Total}
            rowDtComprasTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtComprasTyCRow)
            Return rowDtComprasTyCRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtComprasTyCDataTable = CType(MyBase.Clone,DtComprasTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtComprasTyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTemporada = MyBase.Columns("Temporada")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnProveedor_Por_Defecto = MyBase.Columns("Proveedor_Por_Defecto")
            Me.columnCodSubfamilia = MyBase.Columns("CodSubfamilia")
            Me.columnDescFam = MyBase.Columns("DescFam")
            Me.columnDescSubFam = MyBase.Columns("DescSubFam")
            Me.columnCod_Proveedor = MyBase.Columns("Cod_Proveedor")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnProveedor_Por_Defecto = New Global.System.Data.DataColumn("Proveedor_Por_Defecto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Por_Defecto)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnDescFam = New Global.System.Data.DataColumn("DescFam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescFam)
            Me.columnDescSubFam = New Global.System.Data.DataColumn("DescSubFam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescSubFam)
            Me.columnCod_Proveedor = New Global.System.Data.DataColumn("Cod_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Proveedor)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Public Function NewDtComprasTyCRow() As DtComprasTyCRow
            Return CType(Me.NewRow,DtComprasTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtComprasTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtComprasTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtComprasTyCRowChanged(Me, New DtComprasTyCRowChangeEvent(CType(e.Row,DtComprasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtComprasTyCRowChanging(Me, New DtComprasTyCRowChangeEvent(CType(e.Row,DtComprasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtComprasTyCRowDeleted(Me, New DtComprasTyCRowChangeEvent(CType(e.Row,DtComprasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtComprasTyCRowDeleting(Me, New DtComprasTyCRowChangeEvent(CType(e.Row,DtComprasTyCRow), e.Action))
        End Sub

        Public Sub RemoveDtComprasTyCRow(ByVal row As DtComprasTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtComprasTyCRow
        Inherits Global.System.Data.DataRow

        Private tableDtComprasTyC As DtComprasTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtComprasTyC = CType(Me.Table,DtComprasTyCDataTable)
        End Sub

        Public Property Temporada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.TemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.TemporadaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.NombreColumn) = value
            End Set
        End Property

        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.Expr1Column) = value
            End Set
        End Property

        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.Expr2Column) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.FechaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.PLUColumn) = value
            End Set
        End Property

        Public Property CodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.CodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.CodFamiliaColumn) = value
            End Set
        End Property

        Public Property Proveedor_Por_Defecto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.Proveedor_Por_DefectoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Por_Defecto' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.Proveedor_Por_DefectoColumn) = value
            End Set
        End Property

        Public Property CodSubfamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.CodSubfamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSubfamilia' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.CodSubfamiliaColumn) = value
            End Set
        End Property

        Public Property DescFam() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.DescFamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescFam' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.DescFamColumn) = value
            End Set
        End Property

        Public Property DescSubFam() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.DescSubFamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescSubFam' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.DescSubFamColumn) = value
            End Set
        End Property

        Public Property Cod_Proveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.Cod_ProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Proveedor' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.Cod_ProveedorColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.UdsColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComprasTyC.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtComprasTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComprasTyC.TotalColumn) = value
            End Set
        End Property

        Public Function IsTemporadaNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.TemporadaColumn)
        End Function

        Public Sub SetTemporadaNull()
            Me(Me.tableDtComprasTyC.TemporadaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtComprasTyC.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtComprasTyC.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableDtComprasTyC.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.Expr1Column)
        End Function

        Public Sub SetExpr1Null()
            Me(Me.tableDtComprasTyC.Expr1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.Expr2Column)
        End Function

        Public Sub SetExpr2Null()
            Me(Me.tableDtComprasTyC.Expr2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtComprasTyC.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtComprasTyC.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableDtComprasTyC.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_Por_DefectoNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.Proveedor_Por_DefectoColumn)
        End Function

        Public Sub SetProveedor_Por_DefectoNull()
            Me(Me.tableDtComprasTyC.Proveedor_Por_DefectoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.CodSubfamiliaColumn)
        End Function

        Public Sub SetCodSubfamiliaNull()
            Me(Me.tableDtComprasTyC.CodSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescFamNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.DescFamColumn)
        End Function

        Public Sub SetDescFamNull()
            Me(Me.tableDtComprasTyC.DescFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescSubFamNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.DescSubFamColumn)
        End Function

        Public Sub SetDescSubFamNull()
            Me(Me.tableDtComprasTyC.DescSubFamColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ProveedorNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.Cod_ProveedorColumn)
        End Function

        Public Sub SetCod_ProveedorNull()
            Me(Me.tableDtComprasTyC.Cod_ProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableDtComprasTyC.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtComprasTyC.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtComprasTyC.TotalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtComprasTyCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtComprasTyCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtComprasTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtComprasTyCRow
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

    Partial Public Class DtComparativaPLUDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtComparativaPLURow)

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFecha_Factura As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIva_Incluidor_Venta As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnPorcen_Iva As Global.System.Data.DataColumn

        Private columnPorcen_Recargo As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtComparativaPLU"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Iva_Incluidor_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Incluidor_Venta
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Porcen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva
            End Get
        End Property

        Public ReadOnly Property Porcen_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Recargo
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Descripcion_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Base
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtComparativaPLURow
            Get
                Return CType(Me.Rows(index),DtComparativaPLURow)
            End Get
        End Property

        Public Event DtComparativaPLURowChanging As DtComparativaPLURowChangeEventHandler

        Public Event DtComparativaPLURowChanged As DtComparativaPLURowChangeEventHandler

        Public Event DtComparativaPLURowDeleting As DtComparativaPLURowChangeEventHandler

        Public Event DtComparativaPLURowDeleted As DtComparativaPLURowChangeEventHandler

        Public Overloads Sub AddDtComparativaPLURow(ByVal row As DtComparativaPLURow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtComparativaPLURow(ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Fecha_Factura As Date, ByVal Unidades As Decimal, ByVal Iva_Incluidor_Venta As Boolean, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal PLU As Decimal, ByVal IVA_Incluido As Boolean, ByVal PLU_Aux_Combinado As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Total_Con_Rec_Dto As Decimal) As DtComparativaPLURow
            Dim rowDtComparativaPLURow As DtComparativaPLURow = CType(Me.NewRow,DtComparativaPLURow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Descripcion, Fecha_Factura, Unidades, Iva_Incluidor_Venta, Total, Porcen_Iva, Porcen_Recargo, PLU, IVA_Incluido, PLU_Aux_Combinado, Descripcion_Base, Descripcion_Auxiliar, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto, Total_Con_Rec_Dto}
            rowDtComparativaPLURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtComparativaPLURow)
            Return rowDtComparativaPLURow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtComparativaPLUDataTable = CType(MyBase.Clone,DtComparativaPLUDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtComparativaPLUDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIva_Incluidor_Venta = MyBase.Columns("Iva_Incluidor_Venta")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIva_Incluidor_Venta = New Global.System.Data.DataColumn("Iva_Incluidor_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Incluidor_Venta)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnPorcen_Recargo = New Global.System.Data.DataColumn("Porcen_Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Recargo)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
        End Sub

        Public Function NewDtComparativaPLURow() As DtComparativaPLURow
            Return CType(Me.NewRow,DtComparativaPLURow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtComparativaPLURow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtComparativaPLURow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtComparativaPLURowChanged(Me, New DtComparativaPLURowChangeEvent(CType(e.Row,DtComparativaPLURow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtComparativaPLURowChanging(Me, New DtComparativaPLURowChangeEvent(CType(e.Row,DtComparativaPLURow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtComparativaPLURowDeleted(Me, New DtComparativaPLURowChangeEvent(CType(e.Row,DtComparativaPLURow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtComparativaPLURowDeleting(Me, New DtComparativaPLURowChangeEvent(CType(e.Row,DtComparativaPLURow), e.Action))
        End Sub

        Public Sub RemoveDtComparativaPLURow(ByVal row As DtComparativaPLURow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtComparativaPLURow
        Inherits Global.System.Data.DataRow

        Private tableDtComparativaPLU As DtComparativaPLUDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtComparativaPLU = CType(Me.Table,DtComparativaPLUDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.DescripcionColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Fecha_FacturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.UnidadesColumn) = value
            End Set
        End Property

        Public Property Iva_Incluidor_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Iva_Incluidor_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Incluidor_Venta' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Iva_Incluidor_VentaColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.TotalColumn) = value
            End Set
        End Property

        Public Property Porcen_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Porcen_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Property Porcen_Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Porcen_RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Recargo' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Porcen_RecargoColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.PLUColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLU.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtComparativaPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLU.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtComparativaPLU.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtComparativaPLU.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Fecha_FacturaColumn)
        End Function

        Public Sub SetFecha_FacturaNull()
            Me(Me.tableDtComparativaPLU.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtComparativaPLU.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIva_Incluidor_VentaNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Iva_Incluidor_VentaColumn)
        End Function

        Public Sub SetIva_Incluidor_VentaNull()
            Me(Me.tableDtComparativaPLU.Iva_Incluidor_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtComparativaPLU.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_IvaNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Porcen_IvaColumn)
        End Function

        Public Sub SetPorcen_IvaNull()
            Me(Me.tableDtComparativaPLU.Porcen_IvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_RecargoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Porcen_RecargoColumn)
        End Function

        Public Sub SetPorcen_RecargoNull()
            Me(Me.tableDtComparativaPLU.Porcen_RecargoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtComparativaPLU.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtComparativaPLU.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtComparativaPLU.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtComparativaPLU.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtComparativaPLU.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtComparativaPLU.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtComparativaPLU.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLU.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtComparativaPLU.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtComparativaPLURowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtComparativaPLURow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtComparativaPLURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtComparativaPLURow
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

    Partial Public Class DtComparativaPLUTicDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtComparativaPLUTicRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnFecha_Factura As Global.System.Data.DataColumn

        Private columnPorcen_Iva As Global.System.Data.DataColumn

        Private columnPorcen_Recargo As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtComparativaPLUTic"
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Descripcion_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Base
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Porcen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva
            End Get
        End Property

        Public ReadOnly Property Porcen_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Recargo
            End Get
        End Property

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtComparativaPLUTicRow
            Get
                Return CType(Me.Rows(index),DtComparativaPLUTicRow)
            End Get
        End Property

        Public Event DtComparativaPLUTicRowChanging As DtComparativaPLUTicRowChangeEventHandler

        Public Event DtComparativaPLUTicRowChanged As DtComparativaPLUTicRowChangeEventHandler

        Public Event DtComparativaPLUTicRowDeleting As DtComparativaPLUTicRowChangeEventHandler

        Public Event DtComparativaPLUTicRowDeleted As DtComparativaPLUTicRowChangeEventHandler

        Public Overloads Sub AddDtComparativaPLUTicRow(ByVal row As DtComparativaPLUTicRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtComparativaPLUTicRow(ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Descripcion As String, ByVal Fecha As Date, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Descripcion_Base As String, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Descripcion_Auxiliar As String, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Articulo As Decimal, ByVal Total As Decimal, ByVal Fecha_Factura As Date, ByVal Porcen_Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal IVA_Incluido As Boolean) As DtComparativaPLUTicRow
            Dim rowDtComparativaPLUTicRow As DtComparativaPLUTicRow = CType(Me.NewRow,DtComparativaPLUTicRow)
            Dim columnValuesArray() As Object = New Object() {PLU, PLU_Aux_Combinado, Descripcion, Fecha, Unidades, Total_Con_Rec_Dto, Descripcion_Base, Total_Base_Comb_Con_Rec_Dto, Descripcion_Auxiliar, Total_Aux_Comb_Con_Rec_Dto, Articulo, Total, Fecha_Factura, Porcen_Iva, Porcen_Recargo, IVA_Incluido}
            rowDtComparativaPLUTicRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtComparativaPLUTicRow)
            Return rowDtComparativaPLUTicRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtComparativaPLUTicDataTable = CType(MyBase.Clone,DtComparativaPLUTicDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtComparativaPLUTicDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
            Me.columnPorcen_Recargo = MyBase.Columns("Porcen_Recargo")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
            Me.columnPorcen_Recargo = New Global.System.Data.DataColumn("Porcen_Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Recargo)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
        End Sub

        Public Function NewDtComparativaPLUTicRow() As DtComparativaPLUTicRow
            Return CType(Me.NewRow,DtComparativaPLUTicRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtComparativaPLUTicRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtComparativaPLUTicRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtComparativaPLUTicRowChanged(Me, New DtComparativaPLUTicRowChangeEvent(CType(e.Row,DtComparativaPLUTicRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtComparativaPLUTicRowChanging(Me, New DtComparativaPLUTicRowChangeEvent(CType(e.Row,DtComparativaPLUTicRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtComparativaPLUTicRowDeleted(Me, New DtComparativaPLUTicRowChangeEvent(CType(e.Row,DtComparativaPLUTicRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtComparativaPLUTicRowDeleting(Me, New DtComparativaPLUTicRowChangeEvent(CType(e.Row,DtComparativaPLUTicRow), e.Action))
        End Sub

        Public Sub RemoveDtComparativaPLUTicRow(ByVal row As DtComparativaPLUTicRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtComparativaPLUTicRow
        Inherits Global.System.Data.DataRow

        Private tableDtComparativaPLUTic As DtComparativaPLUTicDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtComparativaPLUTic = CType(Me.Table,DtComparativaPLUTicDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.DescripcionColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.FechaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.ArticuloColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.TotalColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.Fecha_FacturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Porcen_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.Porcen_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Property Porcen_Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.Porcen_RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Recargo' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.Porcen_RecargoColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtComparativaPLUTic.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtComparativaPLUTic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComparativaPLUTic.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtComparativaPLUTic.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtComparativaPLUTic.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtComparativaPLUTic.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtComparativaPLUTic.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtComparativaPLUTic.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtComparativaPLUTic.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtComparativaPLUTic.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtComparativaPLUTic.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtComparativaPLUTic.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtComparativaPLUTic.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtComparativaPLUTic.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtComparativaPLUTic.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.Fecha_FacturaColumn)
        End Function

        Public Sub SetFecha_FacturaNull()
            Me(Me.tableDtComparativaPLUTic.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_IvaNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.Porcen_IvaColumn)
        End Function

        Public Sub SetPorcen_IvaNull()
            Me(Me.tableDtComparativaPLUTic.Porcen_IvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_RecargoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.Porcen_RecargoColumn)
        End Function

        Public Sub SetPorcen_RecargoNull()
            Me(Me.tableDtComparativaPLUTic.Porcen_RecargoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtComparativaPLUTic.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtComparativaPLUTic.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtComparativaPLUTicRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtComparativaPLUTicRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtComparativaPLUTicRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtComparativaPLUTicRow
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

    Partial Public Class DtFPEfectivoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtFPEfectivoRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnCIF_Cliente As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtFPEfectivo"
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

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property CIF_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF_Cliente
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtFPEfectivoRow
            Get
                Return CType(Me.Rows(index),DtFPEfectivoRow)
            End Get
        End Property

        Public Event DtFPEfectivoRowChanging As DtFPEfectivoRowChangeEventHandler

        Public Event DtFPEfectivoRowChanged As DtFPEfectivoRowChangeEventHandler

        Public Event DtFPEfectivoRowDeleting As DtFPEfectivoRowChangeEventHandler

        Public Event DtFPEfectivoRowDeleted As DtFPEfectivoRowChangeEventHandler

        Public Overloads Sub AddDtFPEfectivoRow(ByVal row As DtFPEfectivoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtFPEfectivoRow(ByVal Codigo As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal CIF_Cliente As String, ByVal Importe As Decimal) As DtFPEfectivoRow
            Dim rowDtFPEfectivoRow As DtFPEfectivoRow = CType(Me.NewRow,DtFPEfectivoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Codigo_Cliente, Nombre_Cliente, CIF_Cliente, Importe}
            rowDtFPEfectivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtFPEfectivoRow)
            Return rowDtFPEfectivoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtFPEfectivoDataTable = CType(MyBase.Clone,DtFPEfectivoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtFPEfectivoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
            Me.columnImporte = MyBase.Columns("Importe")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
        End Sub

        Public Function NewDtFPEfectivoRow() As DtFPEfectivoRow
            Return CType(Me.NewRow,DtFPEfectivoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtFPEfectivoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtFPEfectivoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtFPEfectivoRowChanged(Me, New DtFPEfectivoRowChangeEvent(CType(e.Row,DtFPEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtFPEfectivoRowChanging(Me, New DtFPEfectivoRowChangeEvent(CType(e.Row,DtFPEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtFPEfectivoRowDeleted(Me, New DtFPEfectivoRowChangeEvent(CType(e.Row,DtFPEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtFPEfectivoRowDeleting(Me, New DtFPEfectivoRowChangeEvent(CType(e.Row,DtFPEfectivoRow), e.Action))
        End Sub

        Public Sub RemoveDtFPEfectivoRow(ByVal row As DtFPEfectivoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtFPEfectivoRow
        Inherits Global.System.Data.DataRow

        Private tableDtFPEfectivo As DtFPEfectivoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtFPEfectivo = CType(Me.Table,DtFPEfectivoDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFPEfectivo.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtFPEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPEfectivo.CodigoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFPEfectivo.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtFPEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPEfectivo.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFPEfectivo.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtFPEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPEfectivo.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property CIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFPEfectivo.CIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIF_Cliente' in table 'DtFPEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPEfectivo.CIF_ClienteColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFPEfectivo.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'DtFPEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFPEfectivo.ImporteColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtFPEfectivo.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtFPEfectivo.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFPEfectivo.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtFPEfectivo.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFPEfectivo.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtFPEfectivo.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCIF_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFPEfectivo.CIF_ClienteColumn)
        End Function

        Public Sub SetCIF_ClienteNull()
            Me(Me.tableDtFPEfectivo.CIF_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableDtFPEfectivo.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableDtFPEfectivo.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtFPEfectivoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtFPEfectivoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtFPEfectivoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtFPEfectivoRow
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

    Partial Public Class DtFraSustitutivasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtFraSustitutivasRow)

        Private columnBase As Global.System.Data.DataColumn

        Private columnPorcenIVA As Global.System.Data.DataColumn

        Private columnIVA As Global.System.Data.DataColumn

        Private columnNif_Cliente As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnCP_Cliente As Global.System.Data.DataColumn

        Private columnPoblacion_Cliente As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtFraSustitutivas"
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

        Public ReadOnly Property BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase
            End Get
        End Property

        Public ReadOnly Property PorcenIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenIVA
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        Public ReadOnly Property Nif_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Cliente
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property CP_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_Cliente
            End Get
        End Property

        Public ReadOnly Property Poblacion_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Cliente
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtFraSustitutivasRow
            Get
                Return CType(Me.Rows(index),DtFraSustitutivasRow)
            End Get
        End Property

        Public Event DtFraSustitutivasRowChanging As DtFraSustitutivasRowChangeEventHandler

        Public Event DtFraSustitutivasRowChanged As DtFraSustitutivasRowChangeEventHandler

        Public Event DtFraSustitutivasRowDeleting As DtFraSustitutivasRowChangeEventHandler

        Public Event DtFraSustitutivasRowDeleted As DtFraSustitutivasRowChangeEventHandler

        Public Overloads Sub AddDtFraSustitutivasRow(ByVal row As DtFraSustitutivasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtFraSustitutivasRow(ByVal Base As Decimal, ByVal PorcenIVA As Decimal, ByVal IVA As Decimal, ByVal Nif_Cliente As String, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal CP_Cliente As String, ByVal Poblacion_Cliente As String, ByVal Total As Decimal, ByVal Fecha As Date) As DtFraSustitutivasRow
            Dim rowDtFraSustitutivasRow As DtFraSustitutivasRow = CType(Me.NewRow,DtFraSustitutivasRow)
            Dim columnValuesArray() As Object = New Object() {Base, PorcenIVA, IVA, Nif_Cliente, Codigo_Cliente, Nombre_Cliente, CP_Cliente, Poblacion_Cliente, Total, Fecha}
            rowDtFraSustitutivasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtFraSustitutivasRow)
            Return rowDtFraSustitutivasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtFraSustitutivasDataTable = CType(MyBase.Clone,DtFraSustitutivasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtFraSustitutivasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBase = MyBase.Columns("Base")
            Me.columnPorcenIVA = MyBase.Columns("PorcenIVA")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnNif_Cliente = MyBase.Columns("Nif_Cliente")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnCP_Cliente = MyBase.Columns("CP_Cliente")
            Me.columnPoblacion_Cliente = MyBase.Columns("Poblacion_Cliente")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnBase = New Global.System.Data.DataColumn("Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase)
            Me.columnPorcenIVA = New Global.System.Data.DataColumn("PorcenIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenIVA)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnNif_Cliente = New Global.System.Data.DataColumn("Nif_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Cliente)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnCP_Cliente = New Global.System.Data.DataColumn("CP_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_Cliente)
            Me.columnPoblacion_Cliente = New Global.System.Data.DataColumn("Poblacion_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion_Cliente)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
        End Sub

        Public Function NewDtFraSustitutivasRow() As DtFraSustitutivasRow
            Return CType(Me.NewRow,DtFraSustitutivasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtFraSustitutivasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtFraSustitutivasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtFraSustitutivasRowChanged(Me, New DtFraSustitutivasRowChangeEvent(CType(e.Row,DtFraSustitutivasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtFraSustitutivasRowChanging(Me, New DtFraSustitutivasRowChangeEvent(CType(e.Row,DtFraSustitutivasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtFraSustitutivasRowDeleted(Me, New DtFraSustitutivasRowChangeEvent(CType(e.Row,DtFraSustitutivasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtFraSustitutivasRowDeleting(Me, New DtFraSustitutivasRowChangeEvent(CType(e.Row,DtFraSustitutivasRow), e.Action))
        End Sub

        Public Sub RemoveDtFraSustitutivasRow(ByVal row As DtFraSustitutivasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtFraSustitutivasRow
        Inherits Global.System.Data.DataRow

        Private tableDtFraSustitutivas As DtFraSustitutivasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtFraSustitutivas = CType(Me.Table,DtFraSustitutivasDataTable)
        End Sub

        Public Property Base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.BaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.BaseColumn) = value
            End Set
        End Property

        Public Property PorcenIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.PorcenIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenIVA' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.PorcenIVAColumn) = value
            End Set
        End Property

        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.IVAColumn) = value
            End Set
        End Property

        Public Property Nif_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.Nif_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif_Cliente' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.Nif_ClienteColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property CP_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.CP_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_Cliente' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.CP_ClienteColumn) = value
            End Set
        End Property

        Public Property Poblacion_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.Poblacion_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Cliente' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.Poblacion_ClienteColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.TotalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtFraSustitutivas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivas.FechaColumn) = value
            End Set
        End Property

        Public Function IsBaseNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.BaseColumn)
        End Function

        Public Sub SetBaseNull()
            Me(Me.tableDtFraSustitutivas.BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenIVANull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.PorcenIVAColumn)
        End Function

        Public Sub SetPorcenIVANull()
            Me(Me.tableDtFraSustitutivas.PorcenIVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.IVAColumn)
        End Function

        Public Sub SetIVANull()
            Me(Me.tableDtFraSustitutivas.IVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNif_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.Nif_ClienteColumn)
        End Function

        Public Sub SetNif_ClienteNull()
            Me(Me.tableDtFraSustitutivas.Nif_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtFraSustitutivas.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtFraSustitutivas.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCP_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.CP_ClienteColumn)
        End Function

        Public Sub SetCP_ClienteNull()
            Me(Me.tableDtFraSustitutivas.CP_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacion_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.Poblacion_ClienteColumn)
        End Function

        Public Sub SetPoblacion_ClienteNull()
            Me(Me.tableDtFraSustitutivas.Poblacion_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtFraSustitutivas.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivas.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtFraSustitutivas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtFraSustitutivasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtFraSustitutivasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtFraSustitutivasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtFraSustitutivasRow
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

    Partial Public Class DtFraSustitutivasDetalleDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtFraSustitutivasDetalleRow)

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnBase As Global.System.Data.DataColumn

        Private columnPorcenIVA As Global.System.Data.DataColumn

        Private columnIVA As Global.System.Data.DataColumn

        Private columnRecargo As Global.System.Data.DataColumn

        Private columnNumero_Linea As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtFraSustitutivasDetalle"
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

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase
            End Get
        End Property

        Public ReadOnly Property PorcenIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcenIVA
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        Public ReadOnly Property RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo
            End Get
        End Property

        Public ReadOnly Property Numero_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Linea
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtFraSustitutivasDetalleRow
            Get
                Return CType(Me.Rows(index),DtFraSustitutivasDetalleRow)
            End Get
        End Property

        Public Event DtFraSustitutivasDetalleRowChanging As DtFraSustitutivasDetalleRowChangeEventHandler

        Public Event DtFraSustitutivasDetalleRowChanged As DtFraSustitutivasDetalleRowChangeEventHandler

        Public Event DtFraSustitutivasDetalleRowDeleting As DtFraSustitutivasDetalleRowChangeEventHandler

        Public Event DtFraSustitutivasDetalleRowDeleted As DtFraSustitutivasDetalleRowChangeEventHandler

        Public Overloads Sub AddDtFraSustitutivasDetalleRow(ByVal row As DtFraSustitutivasDetalleRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtFraSustitutivasDetalleRow(ByVal Numero_Documento As String, ByVal Fecha As Date, ByVal Base As Decimal, ByVal PorcenIVA As Decimal, ByVal IVA As Decimal, ByVal Recargo As Decimal, ByVal Numero_Linea As Decimal, ByVal Serie As String, ByVal Numero As Decimal) As DtFraSustitutivasDetalleRow
            Dim rowDtFraSustitutivasDetalleRow As DtFraSustitutivasDetalleRow = CType(Me.NewRow,DtFraSustitutivasDetalleRow)
            Dim columnValuesArray() As Object = New Object() {Numero_Documento, Fecha, Base, PorcenIVA, IVA, Recargo, Numero_Linea, Serie, Numero}
            rowDtFraSustitutivasDetalleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtFraSustitutivasDetalleRow)
            Return rowDtFraSustitutivasDetalleRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtFraSustitutivasDetalleDataTable = CType(MyBase.Clone,DtFraSustitutivasDetalleDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtFraSustitutivasDetalleDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnBase = MyBase.Columns("Base")
            Me.columnPorcenIVA = MyBase.Columns("PorcenIVA")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnRecargo = MyBase.Columns("Recargo")
            Me.columnNumero_Linea = MyBase.Columns("Numero_Linea")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
        End Sub

        Private Sub InitClass()
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnBase = New Global.System.Data.DataColumn("Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase)
            Me.columnPorcenIVA = New Global.System.Data.DataColumn("PorcenIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcenIVA)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnRecargo = New Global.System.Data.DataColumn("Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo)
            Me.columnNumero_Linea = New Global.System.Data.DataColumn("Numero_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Linea)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
        End Sub

        Public Function NewDtFraSustitutivasDetalleRow() As DtFraSustitutivasDetalleRow
            Return CType(Me.NewRow,DtFraSustitutivasDetalleRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtFraSustitutivasDetalleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtFraSustitutivasDetalleRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtFraSustitutivasDetalleRowChanged(Me, New DtFraSustitutivasDetalleRowChangeEvent(CType(e.Row,DtFraSustitutivasDetalleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtFraSustitutivasDetalleRowChanging(Me, New DtFraSustitutivasDetalleRowChangeEvent(CType(e.Row,DtFraSustitutivasDetalleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtFraSustitutivasDetalleRowDeleted(Me, New DtFraSustitutivasDetalleRowChangeEvent(CType(e.Row,DtFraSustitutivasDetalleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtFraSustitutivasDetalleRowDeleting(Me, New DtFraSustitutivasDetalleRowChangeEvent(CType(e.Row,DtFraSustitutivasDetalleRow), e.Action))
        End Sub

        Public Sub RemoveDtFraSustitutivasDetalleRow(ByVal row As DtFraSustitutivasDetalleRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtFraSustitutivasDetalleRow
        Inherits Global.System.Data.DataRow

        Private tableDtFraSustitutivasDetalle As DtFraSustitutivasDetalleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtFraSustitutivasDetalle = CType(Me.Table,DtFraSustitutivasDetalleDataTable)
        End Sub

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.FechaColumn) = value
            End Set
        End Property

        Public Property Base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.BaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.BaseColumn) = value
            End Set
        End Property

        Public Property PorcenIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.PorcenIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorcenIVA' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.PorcenIVAColumn) = value
            End Set
        End Property

        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.IVAColumn) = value
            End Set
        End Property

        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.RecargoColumn) = value
            End Set
        End Property

        Public Property Numero_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.Numero_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Linea' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.Numero_LineaColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFraSustitutivasDetalle.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtFraSustitutivasDetalle' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFraSustitutivasDetalle.NumeroColumn) = value
            End Set
        End Property

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtFraSustitutivasDetalle.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtFraSustitutivasDetalle.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBaseNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.BaseColumn)
        End Function

        Public Sub SetBaseNull()
            Me(Me.tableDtFraSustitutivasDetalle.BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcenIVANull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.PorcenIVAColumn)
        End Function

        Public Sub SetPorcenIVANull()
            Me(Me.tableDtFraSustitutivasDetalle.PorcenIVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.IVAColumn)
        End Function

        Public Sub SetIVANull()
            Me(Me.tableDtFraSustitutivasDetalle.IVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecargoNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.RecargoColumn)
        End Function

        Public Sub SetRecargoNull()
            Me(Me.tableDtFraSustitutivasDetalle.RecargoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.Numero_LineaColumn)
        End Function

        Public Sub SetNumero_LineaNull()
            Me(Me.tableDtFraSustitutivasDetalle.Numero_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtFraSustitutivasDetalle.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtFraSustitutivasDetalle.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtFraSustitutivasDetalle.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtFraSustitutivasDetalleRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtFraSustitutivasDetalleRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtFraSustitutivasDetalleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtFraSustitutivasDetalleRow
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

    Partial Public Class DtSeguimiento1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSeguimiento1Row)

        Private columnNif As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Fiscal As Global.System.Data.DataColumn

        Private columnCP As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnTotal_Factura As Global.System.Data.DataColumn

        Private columnFecha_Factura As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtSeguimiento1"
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

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal
            End Get
        End Property

        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property Total_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtSeguimiento1Row
            Get
                Return CType(Me.Rows(index),DtSeguimiento1Row)
            End Get
        End Property

        Public Event DtSeguimiento1RowChanging As DtSeguimiento1RowChangeEventHandler

        Public Event DtSeguimiento1RowChanged As DtSeguimiento1RowChangeEventHandler

        Public Event DtSeguimiento1RowDeleting As DtSeguimiento1RowChangeEventHandler

        Public Event DtSeguimiento1RowDeleted As DtSeguimiento1RowChangeEventHandler

        Public Overloads Sub AddDtSeguimiento1Row(ByVal row As DtSeguimiento1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtSeguimiento1Row(ByVal Nif As String, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Fiscal As String, ByVal CP As String, ByVal Poblacion As String, ByVal Total_Factura As Decimal, ByVal Fecha_Factura As Date) As DtSeguimiento1Row
            Dim rowDtSeguimiento1Row As DtSeguimiento1Row = CType(Me.NewRow,DtSeguimiento1Row)
            Dim columnValuesArray() As Object = New Object() {Nif, Codigo_Cliente, Nombre_Fiscal, CP, Poblacion, Total_Factura, Fecha_Factura}
            rowDtSeguimiento1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtSeguimiento1Row)
            Return rowDtSeguimiento1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSeguimiento1DataTable = CType(MyBase.Clone,DtSeguimiento1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSeguimiento1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Fiscal = MyBase.Columns("Nombre_Fiscal")
            Me.columnCP = MyBase.Columns("CP")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnTotal_Factura = MyBase.Columns("Total_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
        End Sub

        Private Sub InitClass()
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Fiscal = New Global.System.Data.DataColumn("Nombre_Fiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal)
            Me.columnCP = New Global.System.Data.DataColumn("CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnTotal_Factura = New Global.System.Data.DataColumn("Total_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
        End Sub

        Public Function NewDtSeguimiento1Row() As DtSeguimiento1Row
            Return CType(Me.NewRow,DtSeguimiento1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSeguimiento1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSeguimiento1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSeguimiento1RowChanged(Me, New DtSeguimiento1RowChangeEvent(CType(e.Row,DtSeguimiento1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSeguimiento1RowChanging(Me, New DtSeguimiento1RowChangeEvent(CType(e.Row,DtSeguimiento1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSeguimiento1RowDeleted(Me, New DtSeguimiento1RowChangeEvent(CType(e.Row,DtSeguimiento1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSeguimiento1RowDeleting(Me, New DtSeguimiento1RowChangeEvent(CType(e.Row,DtSeguimiento1Row), e.Action))
        End Sub

        Public Sub RemoveDtSeguimiento1Row(ByVal row As DtSeguimiento1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSeguimiento1Row
        Inherits Global.System.Data.DataRow

        Private tableDtSeguimiento1 As DtSeguimiento1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSeguimiento1 = CType(Me.Table,DtSeguimiento1DataTable)
        End Sub

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento1.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'DtSeguimiento1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento1.NifColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento1.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtSeguimiento1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento1.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento1.Nombre_FiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal' in table 'DtSeguimiento1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento1.Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento1.CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP' in table 'DtSeguimiento1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento1.CPColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento1.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'DtSeguimiento1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento1.PoblacionColumn) = value
            End Set
        End Property

        Public Property Total_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento1.Total_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Factura' in table 'DtSeguimiento1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento1.Total_FacturaColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimiento1.Fecha_FacturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'DtSeguimiento1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimiento1.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Function IsNifNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento1.NifColumn)
        End Function

        Public Sub SetNifNull()
            Me(Me.tableDtSeguimiento1.NifColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento1.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtSeguimiento1.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_FiscalNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento1.Nombre_FiscalColumn)
        End Function

        Public Sub SetNombre_FiscalNull()
            Me(Me.tableDtSeguimiento1.Nombre_FiscalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCPNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento1.CPColumn)
        End Function

        Public Sub SetCPNull()
            Me(Me.tableDtSeguimiento1.CPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento1.PoblacionColumn)
        End Function

        Public Sub SetPoblacionNull()
            Me(Me.tableDtSeguimiento1.PoblacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento1.Total_FacturaColumn)
        End Function

        Public Sub SetTotal_FacturaNull()
            Me(Me.tableDtSeguimiento1.Total_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimiento1.Fecha_FacturaColumn)
        End Function

        Public Sub SetFecha_FacturaNull()
            Me(Me.tableDtSeguimiento1.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtSeguimiento1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtSeguimiento1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtSeguimiento1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtSeguimiento1Row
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
