Option Strict Off
Option Explicit On

' DsEspecialDos: a typed DataSet of the listings. Its tables and
' columns are the ones its callers fill and read, written in the designer's own shape.

Partial Public Class DsEspecialDos
    Inherits Global.System.Data.DataSet

    Private tableDtRecalcularCaja As DtRecalcularCajaDataTable

    Private tableDtEspecial136 As DtEspecial136DataTable

    Private tableDtEspecial136Gestion As DtEspecial136GestionDataTable

    Private tableDtSubEspecial136 As DtSubEspecial136DataTable

    Private tableDtEspecial136Totales As DtEspecial136TotalesDataTable

    Private tableDtEspecial136TotalFP As DtEspecial136TotalFPDataTable

    Private tableDtArticulosVenta As DtArticulosVentaDataTable

    Private tableDtDetalleVenta As DtDetalleVentaDataTable

    Private tableDtCompraVentaPLUTyC As DtCompraVentaPLUTyCDataTable

    Private tableDtAlba1 As DtAlba1DataTable

    Private tableDtFinalAlba1 As DtFinalAlba1DataTable

    Private tableDtEspecial135 As DtEspecial135DataTable

    Private tableDtDocCabe11 As DtDocCabe11DataTable

    Private tableDtDocCabe12 As DtDocCabe12DataTable

    Private tableDtDocCabe13 As DtDocCabe13DataTable

    Private tableDtDocCabe14 As DtDocCabe14DataTable

    Private tableDtInformeEspecial53 As DtInformeEspecial53DataTable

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
    Public ReadOnly Property DtRecalcularCaja() As DtRecalcularCajaDataTable
        Get
            Return Me.tableDtRecalcularCaja
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial136() As DtEspecial136DataTable
        Get
            Return Me.tableDtEspecial136
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial136Gestion() As DtEspecial136GestionDataTable
        Get
            Return Me.tableDtEspecial136Gestion
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSubEspecial136() As DtSubEspecial136DataTable
        Get
            Return Me.tableDtSubEspecial136
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial136Totales() As DtEspecial136TotalesDataTable
        Get
            Return Me.tableDtEspecial136Totales
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial136TotalFP() As DtEspecial136TotalFPDataTable
        Get
            Return Me.tableDtEspecial136TotalFP
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtArticulosVenta() As DtArticulosVentaDataTable
        Get
            Return Me.tableDtArticulosVenta
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDetalleVenta() As DtDetalleVentaDataTable
        Get
            Return Me.tableDtDetalleVenta
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCompraVentaPLUTyC() As DtCompraVentaPLUTyCDataTable
        Get
            Return Me.tableDtCompraVentaPLUTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtAlba1() As DtAlba1DataTable
        Get
            Return Me.tableDtAlba1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtFinalAlba1() As DtFinalAlba1DataTable
        Get
            Return Me.tableDtFinalAlba1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial135() As DtEspecial135DataTable
        Get
            Return Me.tableDtEspecial135
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe11() As DtDocCabe11DataTable
        Get
            Return Me.tableDtDocCabe11
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe12() As DtDocCabe12DataTable
        Get
            Return Me.tableDtDocCabe12
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe13() As DtDocCabe13DataTable
        Get
            Return Me.tableDtDocCabe13
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe14() As DtDocCabe14DataTable
        Get
            Return Me.tableDtDocCabe14
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtInformeEspecial53() As DtInformeEspecial53DataTable
        Get
            Return Me.tableDtInformeEspecial53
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
        Dim cln As DsEspecialDos = CType(MyBase.Clone,DsEspecialDos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtRecalcularCaja = CType(MyBase.Tables("DtRecalcularCaja"),DtRecalcularCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtRecalcularCaja) Is Nothing) Then
                Me.tableDtRecalcularCaja.InitVars
            End If
        End If
        Me.tableDtEspecial136 = CType(MyBase.Tables("DtEspecial136"),DtEspecial136DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial136) Is Nothing) Then
                Me.tableDtEspecial136.InitVars
            End If
        End If
        Me.tableDtEspecial136Gestion = CType(MyBase.Tables("DtEspecial136Gestion"),DtEspecial136GestionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial136Gestion) Is Nothing) Then
                Me.tableDtEspecial136Gestion.InitVars
            End If
        End If
        Me.tableDtSubEspecial136 = CType(MyBase.Tables("DtSubEspecial136"),DtSubEspecial136DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSubEspecial136) Is Nothing) Then
                Me.tableDtSubEspecial136.InitVars
            End If
        End If
        Me.tableDtEspecial136Totales = CType(MyBase.Tables("DtEspecial136Totales"),DtEspecial136TotalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial136Totales) Is Nothing) Then
                Me.tableDtEspecial136Totales.InitVars
            End If
        End If
        Me.tableDtEspecial136TotalFP = CType(MyBase.Tables("DtEspecial136TotalFP"),DtEspecial136TotalFPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial136TotalFP) Is Nothing) Then
                Me.tableDtEspecial136TotalFP.InitVars
            End If
        End If
        Me.tableDtArticulosVenta = CType(MyBase.Tables("DtArticulosVenta"),DtArticulosVentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtArticulosVenta) Is Nothing) Then
                Me.tableDtArticulosVenta.InitVars
            End If
        End If
        Me.tableDtDetalleVenta = CType(MyBase.Tables("DtDetalleVenta"),DtDetalleVentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDetalleVenta) Is Nothing) Then
                Me.tableDtDetalleVenta.InitVars
            End If
        End If
        Me.tableDtCompraVentaPLUTyC = CType(MyBase.Tables("DtCompraVentaPLUTyC"),DtCompraVentaPLUTyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCompraVentaPLUTyC) Is Nothing) Then
                Me.tableDtCompraVentaPLUTyC.InitVars
            End If
        End If
        Me.tableDtAlba1 = CType(MyBase.Tables("DtAlba1"),DtAlba1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtAlba1) Is Nothing) Then
                Me.tableDtAlba1.InitVars
            End If
        End If
        Me.tableDtFinalAlba1 = CType(MyBase.Tables("DtFinalAlba1"),DtFinalAlba1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtFinalAlba1) Is Nothing) Then
                Me.tableDtFinalAlba1.InitVars
            End If
        End If
        Me.tableDtEspecial135 = CType(MyBase.Tables("DtEspecial135"),DtEspecial135DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtEspecial135) Is Nothing) Then
                Me.tableDtEspecial135.InitVars
            End If
        End If
        Me.tableDtDocCabe11 = CType(MyBase.Tables("DtDocCabe11"),DtDocCabe11DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe11) Is Nothing) Then
                Me.tableDtDocCabe11.InitVars
            End If
        End If
        Me.tableDtDocCabe12 = CType(MyBase.Tables("DtDocCabe12"),DtDocCabe12DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe12) Is Nothing) Then
                Me.tableDtDocCabe12.InitVars
            End If
        End If
        Me.tableDtDocCabe13 = CType(MyBase.Tables("DtDocCabe13"),DtDocCabe13DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe13) Is Nothing) Then
                Me.tableDtDocCabe13.InitVars
            End If
        End If
        Me.tableDtDocCabe14 = CType(MyBase.Tables("DtDocCabe14"),DtDocCabe14DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocCabe14) Is Nothing) Then
                Me.tableDtDocCabe14.InitVars
            End If
        End If
        Me.tableDtInformeEspecial53 = CType(MyBase.Tables("DtInformeEspecial53"),DtInformeEspecial53DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtInformeEspecial53) Is Nothing) Then
                Me.tableDtInformeEspecial53.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsEspecialDos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsEspecialDos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtRecalcularCaja = New DtRecalcularCajaDataTable()
        MyBase.Tables.Add(Me.tableDtRecalcularCaja)
        Me.tableDtEspecial136 = New DtEspecial136DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial136)
        Me.tableDtEspecial136Gestion = New DtEspecial136GestionDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial136Gestion)
        Me.tableDtSubEspecial136 = New DtSubEspecial136DataTable()
        MyBase.Tables.Add(Me.tableDtSubEspecial136)
        Me.tableDtEspecial136Totales = New DtEspecial136TotalesDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial136Totales)
        Me.tableDtEspecial136TotalFP = New DtEspecial136TotalFPDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial136TotalFP)
        Me.tableDtArticulosVenta = New DtArticulosVentaDataTable()
        MyBase.Tables.Add(Me.tableDtArticulosVenta)
        Me.tableDtDetalleVenta = New DtDetalleVentaDataTable()
        MyBase.Tables.Add(Me.tableDtDetalleVenta)
        Me.tableDtCompraVentaPLUTyC = New DtCompraVentaPLUTyCDataTable()
        MyBase.Tables.Add(Me.tableDtCompraVentaPLUTyC)
        Me.tableDtAlba1 = New DtAlba1DataTable()
        MyBase.Tables.Add(Me.tableDtAlba1)
        Me.tableDtFinalAlba1 = New DtFinalAlba1DataTable()
        MyBase.Tables.Add(Me.tableDtFinalAlba1)
        Me.tableDtEspecial135 = New DtEspecial135DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial135)
        Me.tableDtDocCabe11 = New DtDocCabe11DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe11)
        Me.tableDtDocCabe12 = New DtDocCabe12DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe12)
        Me.tableDtDocCabe13 = New DtDocCabe13DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe13)
        Me.tableDtDocCabe14 = New DtDocCabe14DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe14)
        Me.tableDtInformeEspecial53 = New DtInformeEspecial53DataTable()
        MyBase.Tables.Add(Me.tableDtInformeEspecial53)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DtRecalcularCajaRowChangeEventHandler(ByVal sender As Object, ByVal e As DtRecalcularCajaRowChangeEvent)

    Public Delegate Sub DtEspecial136RowChangeEventHandler(ByVal sender As Object, ByVal e As DtEspecial136RowChangeEvent)

    Public Delegate Sub DtEspecial136GestionRowChangeEventHandler(ByVal sender As Object, ByVal e As DtEspecial136GestionRowChangeEvent)

    Public Delegate Sub DtSubEspecial136RowChangeEventHandler(ByVal sender As Object, ByVal e As DtSubEspecial136RowChangeEvent)

    Public Delegate Sub DtEspecial136TotalesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtEspecial136TotalesRowChangeEvent)

    Public Delegate Sub DtEspecial136TotalFPRowChangeEventHandler(ByVal sender As Object, ByVal e As DtEspecial136TotalFPRowChangeEvent)

    Public Delegate Sub DtArticulosVentaRowChangeEventHandler(ByVal sender As Object, ByVal e As DtArticulosVentaRowChangeEvent)

    Public Delegate Sub DtDetalleVentaRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDetalleVentaRowChangeEvent)

    Public Delegate Sub DtCompraVentaPLUTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCompraVentaPLUTyCRowChangeEvent)

    Public Delegate Sub DtAlba1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtAlba1RowChangeEvent)

    Public Delegate Sub DtFinalAlba1RowChangeEventHandler(ByVal sender As Object, ByVal e As DtFinalAlba1RowChangeEvent)

    Public Delegate Sub DtEspecial135RowChangeEventHandler(ByVal sender As Object, ByVal e As DtEspecial135RowChangeEvent)

    Public Delegate Sub DtDocCabe11RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabe11RowChangeEvent)

    Public Delegate Sub DtDocCabe12RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabe12RowChangeEvent)

    Public Delegate Sub DtDocCabe13RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabe13RowChangeEvent)

    Public Delegate Sub DtDocCabe14RowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocCabe14RowChangeEvent)

    Public Delegate Sub DtInformeEspecial53RowChangeEventHandler(ByVal sender As Object, ByVal e As DtInformeEspecial53RowChangeEvent)

    Partial Public Class DtRecalcularCajaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtRecalcularCajaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DtRecalcularCaja"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtRecalcularCajaRow
            Get
                Return CType(Me.Rows(index),DtRecalcularCajaRow)
            End Get
        End Property

        Public Event DtRecalcularCajaRowChanging As DtRecalcularCajaRowChangeEventHandler

        Public Event DtRecalcularCajaRowChanged As DtRecalcularCajaRowChangeEventHandler

        Public Event DtRecalcularCajaRowDeleting As DtRecalcularCajaRowChangeEventHandler

        Public Event DtRecalcularCajaRowDeleted As DtRecalcularCajaRowChangeEventHandler

        Public Overloads Sub AddDtRecalcularCajaRow(ByVal row As DtRecalcularCajaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtRecalcularCajaRow() As DtRecalcularCajaRow
            Dim rowDtRecalcularCajaRow As DtRecalcularCajaRow = CType(Me.NewRow,DtRecalcularCajaRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowDtRecalcularCajaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtRecalcularCajaRow)
            Return rowDtRecalcularCajaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtRecalcularCajaDataTable = CType(MyBase.Clone,DtRecalcularCajaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtRecalcularCajaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtRecalcularCajaRow() As DtRecalcularCajaRow
            Return CType(Me.NewRow,DtRecalcularCajaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtRecalcularCajaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtRecalcularCajaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtRecalcularCajaRowChanged(Me, New DtRecalcularCajaRowChangeEvent(CType(e.Row,DtRecalcularCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtRecalcularCajaRowChanging(Me, New DtRecalcularCajaRowChangeEvent(CType(e.Row,DtRecalcularCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtRecalcularCajaRowDeleted(Me, New DtRecalcularCajaRowChangeEvent(CType(e.Row,DtRecalcularCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtRecalcularCajaRowDeleting(Me, New DtRecalcularCajaRowChangeEvent(CType(e.Row,DtRecalcularCajaRow), e.Action))
        End Sub

        Public Sub RemoveDtRecalcularCajaRow(ByVal row As DtRecalcularCajaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtRecalcularCajaRow
        Inherits Global.System.Data.DataRow

        Private tableDtRecalcularCaja As DtRecalcularCajaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtRecalcularCaja = CType(Me.Table,DtRecalcularCajaDataTable)
        End Sub

    End Class

    Public Class DtRecalcularCajaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtRecalcularCajaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtRecalcularCajaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtRecalcularCajaRow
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

    Partial Public Class DtEspecial136DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial136Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnCIF_Cliente As Global.System.Data.DataColumn

        Private columnTipo_Cliente As Global.System.Data.DataColumn

        Private columnPendiente As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnTotal_Con_Propina As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnDescFPCliente As Global.System.Data.DataColumn

        Private columnImporteCobrado As Global.System.Data.DataColumn

        Private columnCobros_Total_Pagado As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnTipoDoc As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial136"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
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

        Public ReadOnly Property Tipo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Cliente
            End Get
        End Property

        Public ReadOnly Property PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPendiente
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

        Public ReadOnly Property Total_Con_PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Propina
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property DescFPClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescFPCliente
            End Get
        End Property

        Public ReadOnly Property ImporteCobradoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteCobrado
            End Get
        End Property

        Public ReadOnly Property Cobros_Total_PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobros_Total_Pagado
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property TipoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDoc
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtEspecial136Row
            Get
                Return CType(Me.Rows(index),DtEspecial136Row)
            End Get
        End Property

        Public Event DtEspecial136RowChanging As DtEspecial136RowChangeEventHandler

        Public Event DtEspecial136RowChanged As DtEspecial136RowChangeEventHandler

        Public Event DtEspecial136RowDeleting As DtEspecial136RowChangeEventHandler

        Public Event DtEspecial136RowDeleted As DtEspecial136RowChangeEventHandler

        Public Overloads Sub AddDtEspecial136Row(ByVal row As DtEspecial136Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial136Row(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Total_Real_Linea As Decimal, ByVal Numero_Documento As String, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal CIF_Cliente As String, ByVal Tipo_Cliente As Decimal, ByVal Pendiente As Boolean, ByVal Serie As String, ByVal Numero As Decimal, ByVal Total_Con_Propina As Decimal, ByVal Base1 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal DescFPCliente As String, ByVal ImporteCobrado As Decimal, ByVal Cobros_Total_Pagado As Decimal, ByVal Forma_Pago As Decimal, ByVal TipoDoc As Decimal) As DtEspecial136Row
            Dim rowDtEspecial136Row As DtEspecial136Row = CType(Me.NewRow,DtEspecial136Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, PLU, Descripcion, Unidades, Total_Real_Linea, Numero_Documento, Codigo_Cliente, Nombre_Cliente, CIF_Cliente, Tipo_Cliente, Pendiente, Serie, Numero, Total_Con_Propina, Base1, Importe_IVA1, DescFPCliente, ImporteCobrado, Cobros_Total_Pagado, Forma_Pago, TipoDoc}
            rowDtEspecial136Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial136Row)
            Return rowDtEspecial136Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial136DataTable = CType(MyBase.Clone,DtEspecial136DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial136DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
            Me.columnTipo_Cliente = MyBase.Columns("Tipo_Cliente")
            Me.columnPendiente = MyBase.Columns("Pendiente")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTotal_Con_Propina = MyBase.Columns("Total_Con_Propina")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnDescFPCliente = MyBase.Columns("DescFPCliente")
            Me.columnImporteCobrado = MyBase.Columns("ImporteCobrado")
            Me.columnCobros_Total_Pagado = MyBase.Columns("Cobros_Total_Pagado")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnTipoDoc = MyBase.Columns("TipoDoc")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
            Me.columnTipo_Cliente = New Global.System.Data.DataColumn("Tipo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Cliente)
            Me.columnPendiente = New Global.System.Data.DataColumn("Pendiente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendiente)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTotal_Con_Propina = New Global.System.Data.DataColumn("Total_Con_Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Propina)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnDescFPCliente = New Global.System.Data.DataColumn("DescFPCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescFPCliente)
            Me.columnImporteCobrado = New Global.System.Data.DataColumn("ImporteCobrado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCobrado)
            Me.columnCobros_Total_Pagado = New Global.System.Data.DataColumn("Cobros_Total_Pagado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobros_Total_Pagado)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnTipoDoc = New Global.System.Data.DataColumn("TipoDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDoc)
        End Sub

        Public Function NewDtEspecial136Row() As DtEspecial136Row
            Return CType(Me.NewRow,DtEspecial136Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial136Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial136Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial136RowChanged(Me, New DtEspecial136RowChangeEvent(CType(e.Row,DtEspecial136Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial136RowChanging(Me, New DtEspecial136RowChangeEvent(CType(e.Row,DtEspecial136Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial136RowDeleted(Me, New DtEspecial136RowChangeEvent(CType(e.Row,DtEspecial136Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial136RowDeleting(Me, New DtEspecial136RowChangeEvent(CType(e.Row,DtEspecial136Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial136Row(ByVal row As DtEspecial136Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial136Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial136 As DtEspecial136DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial136 = CType(Me.Table,DtEspecial136DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.FechaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property CIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.CIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIF_Cliente' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.CIF_ClienteColumn) = value
            End Set
        End Property

        Public Property Tipo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Tipo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Cliente' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Tipo_ClienteColumn) = value
            End Set
        End Property

        Public Property Pendiente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.PendienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pendiente' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.PendienteColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.NumeroColumn) = value
            End Set
        End Property

        Public Property Total_Con_Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Total_Con_PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Propina' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Total_Con_PropinaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Base1Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property DescFPCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.DescFPClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescFPCliente' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.DescFPClienteColumn) = value
            End Set
        End Property

        Public Property ImporteCobrado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.ImporteCobradoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteCobrado' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.ImporteCobradoColumn) = value
            End Set
        End Property

        Public Property Cobros_Total_Pagado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Cobros_Total_PagadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cobros_Total_Pagado' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Cobros_Total_PagadoColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property TipoDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136.TipoDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDoc' in table 'DtEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136.TipoDocColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtEspecial136.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial136.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtEspecial136.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial136.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecial136.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtEspecial136.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtEspecial136.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtEspecial136.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtEspecial136.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCIF_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.CIF_ClienteColumn)
        End Function

        Public Sub SetCIF_ClienteNull()
            Me(Me.tableDtEspecial136.CIF_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Tipo_ClienteColumn)
        End Function

        Public Sub SetTipo_ClienteNull()
            Me(Me.tableDtEspecial136.Tipo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPendienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.PendienteColumn)
        End Function

        Public Sub SetPendienteNull()
            Me(Me.tableDtEspecial136.PendienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtEspecial136.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtEspecial136.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_PropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Total_Con_PropinaColumn)
        End Function

        Public Sub SetTotal_Con_PropinaNull()
            Me(Me.tableDtEspecial136.Total_Con_PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtEspecial136.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtEspecial136.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescFPClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.DescFPClienteColumn)
        End Function

        Public Sub SetDescFPClienteNull()
            Me(Me.tableDtEspecial136.DescFPClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteCobradoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.ImporteCobradoColumn)
        End Function

        Public Sub SetImporteCobradoNull()
            Me(Me.tableDtEspecial136.ImporteCobradoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCobros_Total_PagadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Cobros_Total_PagadoColumn)
        End Function

        Public Sub SetCobros_Total_PagadoNull()
            Me(Me.tableDtEspecial136.Cobros_Total_PagadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtEspecial136.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoDocNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136.TipoDocColumn)
        End Function

        Public Sub SetTipoDocNull()
            Me(Me.tableDtEspecial136.TipoDocColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtEspecial136RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtEspecial136Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtEspecial136Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial136Row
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

    Partial Public Class DtEspecial136GestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial136GestionRow)

        Private columnSerie_Factura As Global.System.Data.DataColumn

        Private columnNum_Factura As Global.System.Data.DataColumn

        Private columnCobros_Total_Pendiente As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnTotal_Factura As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnFecha_Factura As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Fiscal As Global.System.Data.DataColumn

        Private columnNif_Cliente As Global.System.Data.DataColumn

        Private columnTipo_Cliente As Global.System.Data.DataColumn

        Private columnCobros_Total_Pagado As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnCIF_Cliente As Global.System.Data.DataColumn

        Private columnPendiente As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnTotal_Con_Propina As Global.System.Data.DataColumn

        Private columnTipoDoc As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnImpor_Iva1 As Global.System.Data.DataColumn

        Private columnDescMedioCobro As Global.System.Data.DataColumn

        Private columnImporteCobro As Global.System.Data.DataColumn

        Private columnTotalDocumento As Global.System.Data.DataColumn

        Private columnReciboPagado As Global.System.Data.DataColumn

        Private columnDesc_Forma_Pago As Global.System.Data.DataColumn

        Private columnMedio_De_Cobro As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial136Gestion"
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

        Public ReadOnly Property Serie_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Factura
            End Get
        End Property

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Cobros_Total_PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobros_Total_Pendiente
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Total_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Factura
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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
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

        Public ReadOnly Property Nif_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Cliente
            End Get
        End Property

        Public ReadOnly Property Tipo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Cliente
            End Get
        End Property

        Public ReadOnly Property Cobros_Total_PagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobros_Total_Pagado
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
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

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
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

        Public ReadOnly Property PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPendiente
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

        Public ReadOnly Property Total_Con_PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Propina
            End Get
        End Property

        Public ReadOnly Property TipoDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDoc
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Impor_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor_Iva1
            End Get
        End Property

        Public ReadOnly Property DescMedioCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMedioCobro
            End Get
        End Property

        Public ReadOnly Property ImporteCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteCobro
            End Get
        End Property

        Public ReadOnly Property TotalDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDocumento
            End Get
        End Property

        Public ReadOnly Property ReciboPagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReciboPagado
            End Get
        End Property

        Public ReadOnly Property Desc_Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Forma_Pago
            End Get
        End Property

        Public ReadOnly Property Medio_De_CobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_De_Cobro
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtEspecial136GestionRow
            Get
                Return CType(Me.Rows(index),DtEspecial136GestionRow)
            End Get
        End Property

        Public Event DtEspecial136GestionRowChanging As DtEspecial136GestionRowChangeEventHandler

        Public Event DtEspecial136GestionRowChanged As DtEspecial136GestionRowChangeEventHandler

        Public Event DtEspecial136GestionRowDeleting As DtEspecial136GestionRowChangeEventHandler

        Public Event DtEspecial136GestionRowDeleted As DtEspecial136GestionRowChangeEventHandler

        Public Overloads Sub AddDtEspecial136GestionRow(ByVal row As DtEspecial136GestionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial136GestionRow(ByVal Serie_Factura As String, ByVal Num_Factura As Decimal, ByVal Cobros_Total_Pendiente As Decimal, ByVal Forma_Pago As Decimal, ByVal Total_Factura As Decimal, ByVal Total As Decimal, ByVal Fecha_Factura As Date, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Fiscal As String, ByVal Nif_Cliente As String, ByVal Tipo_Cliente As Decimal, ByVal Cobros_Total_Pagado As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal Total_Real_Linea As Decimal, ByVal Numero_Documento As String, ByVal Nombre_Cliente As String, ByVal CIF_Cliente As String, ByVal Pendiente As Boolean, ByVal Serie As String, ByVal Numero As Decimal, ByVal Total_Con_Propina As Decimal, ByVal TipoDoc As Decimal, ByVal Base1 As Decimal, ByVal Impor_Iva1 As Decimal, ByVal DescMedioCobro As String, ByVal ImporteCobro As Decimal, ByVal TotalDocumento As Decimal, ByVal ReciboPagado As Boolean, ByVal Desc_Forma_Pago As String, ByVal Medio_De_Cobro As Decimal) As DtEspecial136GestionRow
            Dim rowDtEspecial136GestionRow As DtEspecial136GestionRow = CType(Me.NewRow,DtEspecial136GestionRow)
            Dim columnValuesArray() As Object = New Object() {Serie_Factura, Num_Factura, Cobros_Total_Pendiente, Forma_Pago, Total_Factura, Total, Fecha_Factura, Articulo, Descripcion, Unidades, Codigo_Cliente, Nombre_Fiscal, Nif_Cliente, Tipo_Cliente, Cobros_Total_Pagado, Terminal, Fecha, PLU, Total_Real_Linea, Numero_Documento, Nombre_Cliente, CIF_Cliente, Pendiente, Serie, Numero, Total_Con_Propina, TipoDoc, Base1, Impor_Iva1, DescMedioCobro, ImporteCobro, TotalDocumento, ReciboPagado, Desc_Forma_Pago, Medio_De_Cobro}
            rowDtEspecial136GestionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial136GestionRow)
            Return rowDtEspecial136GestionRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial136GestionDataTable = CType(MyBase.Clone,DtEspecial136GestionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial136GestionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie_Factura = MyBase.Columns("Serie_Factura")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnCobros_Total_Pendiente = MyBase.Columns("Cobros_Total_Pendiente")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnTotal_Factura = MyBase.Columns("Total_Factura")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Fiscal = MyBase.Columns("Nombre_Fiscal")
            Me.columnNif_Cliente = MyBase.Columns("Nif_Cliente")
            Me.columnTipo_Cliente = MyBase.Columns("Tipo_Cliente")
            Me.columnCobros_Total_Pagado = MyBase.Columns("Cobros_Total_Pagado")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
            Me.columnPendiente = MyBase.Columns("Pendiente")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTotal_Con_Propina = MyBase.Columns("Total_Con_Propina")
            Me.columnTipoDoc = MyBase.Columns("TipoDoc")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnImpor_Iva1 = MyBase.Columns("Impor_Iva1")
            Me.columnDescMedioCobro = MyBase.Columns("DescMedioCobro")
            Me.columnImporteCobro = MyBase.Columns("ImporteCobro")
            Me.columnTotalDocumento = MyBase.Columns("TotalDocumento")
            Me.columnReciboPagado = MyBase.Columns("ReciboPagado")
            Me.columnDesc_Forma_Pago = MyBase.Columns("Desc_Forma_Pago")
            Me.columnMedio_De_Cobro = MyBase.Columns("Medio_De_Cobro")
        End Sub

        Private Sub InitClass()
            Me.columnSerie_Factura = New Global.System.Data.DataColumn("Serie_Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Factura)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnCobros_Total_Pendiente = New Global.System.Data.DataColumn("Cobros_Total_Pendiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobros_Total_Pendiente)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnTotal_Factura = New Global.System.Data.DataColumn("Total_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Factura)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Fiscal = New Global.System.Data.DataColumn("Nombre_Fiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fiscal)
            Me.columnNif_Cliente = New Global.System.Data.DataColumn("Nif_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Cliente)
            Me.columnTipo_Cliente = New Global.System.Data.DataColumn("Tipo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Cliente)
            Me.columnCobros_Total_Pagado = New Global.System.Data.DataColumn("Cobros_Total_Pagado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobros_Total_Pagado)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
            Me.columnPendiente = New Global.System.Data.DataColumn("Pendiente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendiente)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTotal_Con_Propina = New Global.System.Data.DataColumn("Total_Con_Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Propina)
            Me.columnTipoDoc = New Global.System.Data.DataColumn("TipoDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDoc)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnImpor_Iva1 = New Global.System.Data.DataColumn("Impor_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor_Iva1)
            Me.columnDescMedioCobro = New Global.System.Data.DataColumn("DescMedioCobro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescMedioCobro)
            Me.columnImporteCobro = New Global.System.Data.DataColumn("ImporteCobro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCobro)
            Me.columnTotalDocumento = New Global.System.Data.DataColumn("TotalDocumento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDocumento)
            Me.columnReciboPagado = New Global.System.Data.DataColumn("ReciboPagado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReciboPagado)
            Me.columnDesc_Forma_Pago = New Global.System.Data.DataColumn("Desc_Forma_Pago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Forma_Pago)
            Me.columnMedio_De_Cobro = New Global.System.Data.DataColumn("Medio_De_Cobro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedio_De_Cobro)
        End Sub

        Public Function NewDtEspecial136GestionRow() As DtEspecial136GestionRow
            Return CType(Me.NewRow,DtEspecial136GestionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial136GestionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial136GestionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial136GestionRowChanged(Me, New DtEspecial136GestionRowChangeEvent(CType(e.Row,DtEspecial136GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial136GestionRowChanging(Me, New DtEspecial136GestionRowChangeEvent(CType(e.Row,DtEspecial136GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial136GestionRowDeleted(Me, New DtEspecial136GestionRowChangeEvent(CType(e.Row,DtEspecial136GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial136GestionRowDeleting(Me, New DtEspecial136GestionRowChangeEvent(CType(e.Row,DtEspecial136GestionRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial136GestionRow(ByVal row As DtEspecial136GestionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial136GestionRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial136Gestion As DtEspecial136GestionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial136Gestion = CType(Me.Table,DtEspecial136GestionDataTable)
        End Sub

        Public Property Serie_Factura() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Serie_FacturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Factura' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Serie_FacturaColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Num_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Factura' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Cobros_Total_Pendiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Cobros_Total_PendienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cobros_Total_Pendiente' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Cobros_Total_PendienteColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Total_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Total_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Factura' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Total_FacturaColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.TotalColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Fecha_FacturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.UnidadesColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Nombre_FiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Nif_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Nif_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif_Cliente' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Nif_ClienteColumn) = value
            End Set
        End Property

        Public Property Tipo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Tipo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Cliente' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Tipo_ClienteColumn) = value
            End Set
        End Property

        Public Property Cobros_Total_Pagado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Cobros_Total_PagadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cobros_Total_Pagado' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Cobros_Total_PagadoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.FechaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.PLUColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property CIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.CIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIF_Cliente' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.CIF_ClienteColumn) = value
            End Set
        End Property

        Public Property Pendiente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.PendienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pendiente' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.PendienteColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.NumeroColumn) = value
            End Set
        End Property

        Public Property Total_Con_Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Total_Con_PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Propina' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Total_Con_PropinaColumn) = value
            End Set
        End Property

        Public Property TipoDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.TipoDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDoc' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.TipoDocColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Base1Column) = value
            End Set
        End Property

        Public Property Impor_Iva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Impor_Iva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor_Iva1' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Impor_Iva1Column) = value
            End Set
        End Property

        Public Property DescMedioCobro() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.DescMedioCobroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescMedioCobro' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.DescMedioCobroColumn) = value
            End Set
        End Property

        Public Property ImporteCobro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.ImporteCobroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteCobro' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.ImporteCobroColumn) = value
            End Set
        End Property

        Public Property TotalDocumento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.TotalDocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalDocumento' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.TotalDocumentoColumn) = value
            End Set
        End Property

        Public Property ReciboPagado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.ReciboPagadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReciboPagado' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.ReciboPagadoColumn) = value
            End Set
        End Property

        Public Property Desc_Forma_Pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Desc_Forma_PagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Forma_Pago' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Desc_Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Medio_De_Cobro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Gestion.Medio_De_CobroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medio_De_Cobro' in table 'DtEspecial136Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Gestion.Medio_De_CobroColumn) = value
            End Set
        End Property

        Public Function IsSerie_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Serie_FacturaColumn)
        End Function

        Public Sub SetSerie_FacturaNull()
            Me(Me.tableDtEspecial136Gestion.Serie_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Num_FacturaColumn)
        End Function

        Public Sub SetNum_FacturaNull()
            Me(Me.tableDtEspecial136Gestion.Num_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCobros_Total_PendienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Cobros_Total_PendienteColumn)
        End Function

        Public Sub SetCobros_Total_PendienteNull()
            Me(Me.tableDtEspecial136Gestion.Cobros_Total_PendienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtEspecial136Gestion.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Total_FacturaColumn)
        End Function

        Public Sub SetTotal_FacturaNull()
            Me(Me.tableDtEspecial136Gestion.Total_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtEspecial136Gestion.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Fecha_FacturaColumn)
        End Function

        Public Sub SetFecha_FacturaNull()
            Me(Me.tableDtEspecial136Gestion.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtEspecial136Gestion.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial136Gestion.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecial136Gestion.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtEspecial136Gestion.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_FiscalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Nombre_FiscalColumn)
        End Function

        Public Sub SetNombre_FiscalNull()
            Me(Me.tableDtEspecial136Gestion.Nombre_FiscalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNif_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Nif_ClienteColumn)
        End Function

        Public Sub SetNif_ClienteNull()
            Me(Me.tableDtEspecial136Gestion.Nif_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Tipo_ClienteColumn)
        End Function

        Public Sub SetTipo_ClienteNull()
            Me(Me.tableDtEspecial136Gestion.Tipo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCobros_Total_PagadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Cobros_Total_PagadoColumn)
        End Function

        Public Sub SetCobros_Total_PagadoNull()
            Me(Me.tableDtEspecial136Gestion.Cobros_Total_PagadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtEspecial136Gestion.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial136Gestion.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtEspecial136Gestion.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtEspecial136Gestion.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtEspecial136Gestion.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtEspecial136Gestion.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCIF_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.CIF_ClienteColumn)
        End Function

        Public Sub SetCIF_ClienteNull()
            Me(Me.tableDtEspecial136Gestion.CIF_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPendienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.PendienteColumn)
        End Function

        Public Sub SetPendienteNull()
            Me(Me.tableDtEspecial136Gestion.PendienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtEspecial136Gestion.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtEspecial136Gestion.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_PropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Total_Con_PropinaColumn)
        End Function

        Public Sub SetTotal_Con_PropinaNull()
            Me(Me.tableDtEspecial136Gestion.Total_Con_PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoDocNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.TipoDocColumn)
        End Function

        Public Sub SetTipoDocNull()
            Me(Me.tableDtEspecial136Gestion.TipoDocColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtEspecial136Gestion.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor_Iva1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Impor_Iva1Column)
        End Function

        Public Sub SetImpor_Iva1Null()
            Me(Me.tableDtEspecial136Gestion.Impor_Iva1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescMedioCobroNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.DescMedioCobroColumn)
        End Function

        Public Sub SetDescMedioCobroNull()
            Me(Me.tableDtEspecial136Gestion.DescMedioCobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteCobroNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.ImporteCobroColumn)
        End Function

        Public Sub SetImporteCobroNull()
            Me(Me.tableDtEspecial136Gestion.ImporteCobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.TotalDocumentoColumn)
        End Function

        Public Sub SetTotalDocumentoNull()
            Me(Me.tableDtEspecial136Gestion.TotalDocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReciboPagadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.ReciboPagadoColumn)
        End Function

        Public Sub SetReciboPagadoNull()
            Me(Me.tableDtEspecial136Gestion.ReciboPagadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc_Forma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Desc_Forma_PagoColumn)
        End Function

        Public Sub SetDesc_Forma_PagoNull()
            Me(Me.tableDtEspecial136Gestion.Desc_Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMedio_De_CobroNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Gestion.Medio_De_CobroColumn)
        End Function

        Public Sub SetMedio_De_CobroNull()
            Me(Me.tableDtEspecial136Gestion.Medio_De_CobroColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtEspecial136GestionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtEspecial136GestionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtEspecial136GestionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial136GestionRow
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

    Partial Public Class DtSubEspecial136DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSubEspecial136Row)

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnDescMedioCobro As Global.System.Data.DataColumn

        Private columnImporteCobro As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnCadena1 As Global.System.Data.DataColumn

        Private columnReciboPagado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtSubEspecial136"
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

        Public ReadOnly Property DescMedioCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMedioCobro
            End Get
        End Property

        Public ReadOnly Property ImporteCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteCobro
            End Get
        End Property

        Public ReadOnly Property Numerico1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico1
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Cadena1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena1
            End Get
        End Property

        Public ReadOnly Property ReciboPagadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReciboPagado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtSubEspecial136Row
            Get
                Return CType(Me.Rows(index),DtSubEspecial136Row)
            End Get
        End Property

        Public Event DtSubEspecial136RowChanging As DtSubEspecial136RowChangeEventHandler

        Public Event DtSubEspecial136RowChanged As DtSubEspecial136RowChangeEventHandler

        Public Event DtSubEspecial136RowDeleting As DtSubEspecial136RowChangeEventHandler

        Public Event DtSubEspecial136RowDeleted As DtSubEspecial136RowChangeEventHandler

        Public Overloads Sub AddDtSubEspecial136Row(ByVal row As DtSubEspecial136Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtSubEspecial136Row(ByVal Serie As String, ByVal Numero As Decimal, ByVal DescMedioCobro As String, ByVal ImporteCobro As Decimal, ByVal Numerico1 As Decimal, ByVal Tipo As Decimal, ByVal Cadena1 As String, ByVal ReciboPagado As Boolean) As DtSubEspecial136Row
            Dim rowDtSubEspecial136Row As DtSubEspecial136Row = CType(Me.NewRow,DtSubEspecial136Row)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, DescMedioCobro, ImporteCobro, Numerico1, Tipo, Cadena1, ReciboPagado}
            rowDtSubEspecial136Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtSubEspecial136Row)
            Return rowDtSubEspecial136Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSubEspecial136DataTable = CType(MyBase.Clone,DtSubEspecial136DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSubEspecial136DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnDescMedioCobro = MyBase.Columns("DescMedioCobro")
            Me.columnImporteCobro = MyBase.Columns("ImporteCobro")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCadena1 = MyBase.Columns("Cadena1")
            Me.columnReciboPagado = MyBase.Columns("ReciboPagado")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnDescMedioCobro = New Global.System.Data.DataColumn("DescMedioCobro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescMedioCobro)
            Me.columnImporteCobro = New Global.System.Data.DataColumn("ImporteCobro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteCobro)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCadena1 = New Global.System.Data.DataColumn("Cadena1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena1)
            Me.columnReciboPagado = New Global.System.Data.DataColumn("ReciboPagado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReciboPagado)
        End Sub

        Public Function NewDtSubEspecial136Row() As DtSubEspecial136Row
            Return CType(Me.NewRow,DtSubEspecial136Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSubEspecial136Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSubEspecial136Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSubEspecial136RowChanged(Me, New DtSubEspecial136RowChangeEvent(CType(e.Row,DtSubEspecial136Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSubEspecial136RowChanging(Me, New DtSubEspecial136RowChangeEvent(CType(e.Row,DtSubEspecial136Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSubEspecial136RowDeleted(Me, New DtSubEspecial136RowChangeEvent(CType(e.Row,DtSubEspecial136Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSubEspecial136RowDeleting(Me, New DtSubEspecial136RowChangeEvent(CType(e.Row,DtSubEspecial136Row), e.Action))
        End Sub

        Public Sub RemoveDtSubEspecial136Row(ByVal row As DtSubEspecial136Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSubEspecial136Row
        Inherits Global.System.Data.DataRow

        Private tableDtSubEspecial136 As DtSubEspecial136DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSubEspecial136 = CType(Me.Table,DtSubEspecial136DataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSubEspecial136.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtSubEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubEspecial136.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubEspecial136.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtSubEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubEspecial136.NumeroColumn) = value
            End Set
        End Property

        Public Property DescMedioCobro() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSubEspecial136.DescMedioCobroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescMedioCobro' in table 'DtSubEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubEspecial136.DescMedioCobroColumn) = value
            End Set
        End Property

        Public Property ImporteCobro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubEspecial136.ImporteCobroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteCobro' in table 'DtSubEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubEspecial136.ImporteCobroColumn) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubEspecial136.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'DtSubEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubEspecial136.Numerico1Column) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSubEspecial136.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtSubEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubEspecial136.TipoColumn) = value
            End Set
        End Property

        Public Property Cadena1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSubEspecial136.Cadena1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena1' in table 'DtSubEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubEspecial136.Cadena1Column) = value
            End Set
        End Property

        Public Property ReciboPagado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtSubEspecial136.ReciboPagadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReciboPagado' in table 'DtSubEspecial136' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSubEspecial136.ReciboPagadoColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtSubEspecial136.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtSubEspecial136.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtSubEspecial136.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtSubEspecial136.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescMedioCobroNull() As Boolean
            Return Me.IsNull(Me.tableDtSubEspecial136.DescMedioCobroColumn)
        End Function

        Public Sub SetDescMedioCobroNull()
            Me(Me.tableDtSubEspecial136.DescMedioCobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteCobroNull() As Boolean
            Return Me.IsNull(Me.tableDtSubEspecial136.ImporteCobroColumn)
        End Function

        Public Sub SetImporteCobroNull()
            Me(Me.tableDtSubEspecial136.ImporteCobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableDtSubEspecial136.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableDtSubEspecial136.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtSubEspecial136.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtSubEspecial136.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena1Null() As Boolean
            Return Me.IsNull(Me.tableDtSubEspecial136.Cadena1Column)
        End Function

        Public Sub SetCadena1Null()
            Me(Me.tableDtSubEspecial136.Cadena1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReciboPagadoNull() As Boolean
            Return Me.IsNull(Me.tableDtSubEspecial136.ReciboPagadoColumn)
        End Function

        Public Sub SetReciboPagadoNull()
            Me(Me.tableDtSubEspecial136.ReciboPagadoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtSubEspecial136RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtSubEspecial136Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtSubEspecial136Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtSubEspecial136Row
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

    Partial Public Class DtEspecial136TotalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial136TotalesRow)

        Private columnNumDocsCobrados As Global.System.Data.DataColumn

        Private columnNumeroDeRecibosFP As Global.System.Data.DataColumn

        Private columnNumDocsFacturCobrados As Global.System.Data.DataColumn

        Private columnNumDocsFactur As Global.System.Data.DataColumn

        Private columnTotalBaseDocCob As Global.System.Data.DataColumn

        Private columnTotalBaseDoc As Global.System.Data.DataColumn

        Private columnTotalBaseFactCob As Global.System.Data.DataColumn

        Private columnTotalBaseFact As Global.System.Data.DataColumn

        Private columnTotalIvaDocCob As Global.System.Data.DataColumn

        Private columnTotalIvaDoc As Global.System.Data.DataColumn

        Private columnTotalIvaFactCob As Global.System.Data.DataColumn

        Private columnTotalIvaFact As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial136Totales"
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

        Public ReadOnly Property NumDocsCobradosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDocsCobrados
            End Get
        End Property

        Public ReadOnly Property NumeroDeRecibosFPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDeRecibosFP
            End Get
        End Property

        Public ReadOnly Property NumDocsFacturCobradosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDocsFacturCobrados
            End Get
        End Property

        Public ReadOnly Property NumDocsFacturColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDocsFactur
            End Get
        End Property

        Public ReadOnly Property TotalBaseDocCobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBaseDocCob
            End Get
        End Property

        Public ReadOnly Property TotalBaseDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBaseDoc
            End Get
        End Property

        Public ReadOnly Property TotalBaseFactCobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBaseFactCob
            End Get
        End Property

        Public ReadOnly Property TotalBaseFactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBaseFact
            End Get
        End Property

        Public ReadOnly Property TotalIvaDocCobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIvaDocCob
            End Get
        End Property

        Public ReadOnly Property TotalIvaDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIvaDoc
            End Get
        End Property

        Public ReadOnly Property TotalIvaFactCobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIvaFactCob
            End Get
        End Property

        Public ReadOnly Property TotalIvaFactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIvaFact
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtEspecial136TotalesRow
            Get
                Return CType(Me.Rows(index),DtEspecial136TotalesRow)
            End Get
        End Property

        Public Event DtEspecial136TotalesRowChanging As DtEspecial136TotalesRowChangeEventHandler

        Public Event DtEspecial136TotalesRowChanged As DtEspecial136TotalesRowChangeEventHandler

        Public Event DtEspecial136TotalesRowDeleting As DtEspecial136TotalesRowChangeEventHandler

        Public Event DtEspecial136TotalesRowDeleted As DtEspecial136TotalesRowChangeEventHandler

        Public Overloads Sub AddDtEspecial136TotalesRow(ByVal row As DtEspecial136TotalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial136TotalesRow(ByVal NumDocsCobrados As Decimal, ByVal NumeroDeRecibosFP As Decimal, ByVal NumDocsFacturCobrados As Decimal, ByVal NumDocsFactur As Decimal, ByVal TotalBaseDocCob As Decimal, ByVal TotalBaseDoc As Decimal, ByVal TotalBaseFactCob As Decimal, ByVal TotalBaseFact As Decimal, ByVal TotalIvaDocCob As Decimal, ByVal TotalIvaDoc As Decimal, ByVal TotalIvaFactCob As Decimal, ByVal TotalIvaFact As Decimal) As DtEspecial136TotalesRow
            Dim rowDtEspecial136TotalesRow As DtEspecial136TotalesRow = CType(Me.NewRow,DtEspecial136TotalesRow)
            Dim columnValuesArray() As Object = New Object() {NumDocsCobrados, NumeroDeRecibosFP, NumDocsFacturCobrados, NumDocsFactur, TotalBaseDocCob, TotalBaseDoc, TotalBaseFactCob, TotalBaseFact, TotalIvaDocCob, TotalIvaDoc, TotalIvaFactCob, TotalIvaFact}
            rowDtEspecial136TotalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial136TotalesRow)
            Return rowDtEspecial136TotalesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial136TotalesDataTable = CType(MyBase.Clone,DtEspecial136TotalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial136TotalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumDocsCobrados = MyBase.Columns("NumDocsCobrados")
            Me.columnNumeroDeRecibosFP = MyBase.Columns("NumeroDeRecibosFP")
            Me.columnNumDocsFacturCobrados = MyBase.Columns("NumDocsFacturCobrados")
            Me.columnNumDocsFactur = MyBase.Columns("NumDocsFactur")
            Me.columnTotalBaseDocCob = MyBase.Columns("TotalBaseDocCob")
            Me.columnTotalBaseDoc = MyBase.Columns("TotalBaseDoc")
            Me.columnTotalBaseFactCob = MyBase.Columns("TotalBaseFactCob")
            Me.columnTotalBaseFact = MyBase.Columns("TotalBaseFact")
            Me.columnTotalIvaDocCob = MyBase.Columns("TotalIvaDocCob")
            Me.columnTotalIvaDoc = MyBase.Columns("TotalIvaDoc")
            Me.columnTotalIvaFactCob = MyBase.Columns("TotalIvaFactCob")
            Me.columnTotalIvaFact = MyBase.Columns("TotalIvaFact")
        End Sub

        Private Sub InitClass()
            Me.columnNumDocsCobrados = New Global.System.Data.DataColumn("NumDocsCobrados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDocsCobrados)
            Me.columnNumeroDeRecibosFP = New Global.System.Data.DataColumn("NumeroDeRecibosFP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDeRecibosFP)
            Me.columnNumDocsFacturCobrados = New Global.System.Data.DataColumn("NumDocsFacturCobrados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDocsFacturCobrados)
            Me.columnNumDocsFactur = New Global.System.Data.DataColumn("NumDocsFactur", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDocsFactur)
            Me.columnTotalBaseDocCob = New Global.System.Data.DataColumn("TotalBaseDocCob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBaseDocCob)
            Me.columnTotalBaseDoc = New Global.System.Data.DataColumn("TotalBaseDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBaseDoc)
            Me.columnTotalBaseFactCob = New Global.System.Data.DataColumn("TotalBaseFactCob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBaseFactCob)
            Me.columnTotalBaseFact = New Global.System.Data.DataColumn("TotalBaseFact", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBaseFact)
            Me.columnTotalIvaDocCob = New Global.System.Data.DataColumn("TotalIvaDocCob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIvaDocCob)
            Me.columnTotalIvaDoc = New Global.System.Data.DataColumn("TotalIvaDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIvaDoc)
            Me.columnTotalIvaFactCob = New Global.System.Data.DataColumn("TotalIvaFactCob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIvaFactCob)
            Me.columnTotalIvaFact = New Global.System.Data.DataColumn("TotalIvaFact", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIvaFact)
        End Sub

        Public Function NewDtEspecial136TotalesRow() As DtEspecial136TotalesRow
            Return CType(Me.NewRow,DtEspecial136TotalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial136TotalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial136TotalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial136TotalesRowChanged(Me, New DtEspecial136TotalesRowChangeEvent(CType(e.Row,DtEspecial136TotalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial136TotalesRowChanging(Me, New DtEspecial136TotalesRowChangeEvent(CType(e.Row,DtEspecial136TotalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial136TotalesRowDeleted(Me, New DtEspecial136TotalesRowChangeEvent(CType(e.Row,DtEspecial136TotalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial136TotalesRowDeleting(Me, New DtEspecial136TotalesRowChangeEvent(CType(e.Row,DtEspecial136TotalesRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial136TotalesRow(ByVal row As DtEspecial136TotalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial136TotalesRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial136Totales As DtEspecial136TotalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial136Totales = CType(Me.Table,DtEspecial136TotalesDataTable)
        End Sub

        Public Property NumDocsCobrados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.NumDocsCobradosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocsCobrados' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.NumDocsCobradosColumn) = value
            End Set
        End Property

        Public Property NumeroDeRecibosFP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.NumeroDeRecibosFPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDeRecibosFP' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.NumeroDeRecibosFPColumn) = value
            End Set
        End Property

        Public Property NumDocsFacturCobrados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.NumDocsFacturCobradosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocsFacturCobrados' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.NumDocsFacturCobradosColumn) = value
            End Set
        End Property

        Public Property NumDocsFactur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.NumDocsFacturColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocsFactur' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.NumDocsFacturColumn) = value
            End Set
        End Property

        Public Property TotalBaseDocCob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.TotalBaseDocCobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalBaseDocCob' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.TotalBaseDocCobColumn) = value
            End Set
        End Property

        Public Property TotalBaseDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.TotalBaseDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalBaseDoc' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.TotalBaseDocColumn) = value
            End Set
        End Property

        Public Property TotalBaseFactCob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.TotalBaseFactCobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalBaseFactCob' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.TotalBaseFactCobColumn) = value
            End Set
        End Property

        Public Property TotalBaseFact() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.TotalBaseFactColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalBaseFact' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.TotalBaseFactColumn) = value
            End Set
        End Property

        Public Property TotalIvaDocCob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.TotalIvaDocCobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalIvaDocCob' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.TotalIvaDocCobColumn) = value
            End Set
        End Property

        Public Property TotalIvaDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.TotalIvaDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalIvaDoc' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.TotalIvaDocColumn) = value
            End Set
        End Property

        Public Property TotalIvaFactCob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.TotalIvaFactCobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalIvaFactCob' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.TotalIvaFactCobColumn) = value
            End Set
        End Property

        Public Property TotalIvaFact() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136Totales.TotalIvaFactColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalIvaFact' in table 'DtEspecial136Totales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136Totales.TotalIvaFactColumn) = value
            End Set
        End Property

        Public Function IsNumDocsCobradosNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.NumDocsCobradosColumn)
        End Function

        Public Sub SetNumDocsCobradosNull()
            Me(Me.tableDtEspecial136Totales.NumDocsCobradosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroDeRecibosFPNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.NumeroDeRecibosFPColumn)
        End Function

        Public Sub SetNumeroDeRecibosFPNull()
            Me(Me.tableDtEspecial136Totales.NumeroDeRecibosFPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumDocsFacturCobradosNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.NumDocsFacturCobradosColumn)
        End Function

        Public Sub SetNumDocsFacturCobradosNull()
            Me(Me.tableDtEspecial136Totales.NumDocsFacturCobradosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumDocsFacturNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.NumDocsFacturColumn)
        End Function

        Public Sub SetNumDocsFacturNull()
            Me(Me.tableDtEspecial136Totales.NumDocsFacturColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalBaseDocCobNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.TotalBaseDocCobColumn)
        End Function

        Public Sub SetTotalBaseDocCobNull()
            Me(Me.tableDtEspecial136Totales.TotalBaseDocCobColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalBaseDocNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.TotalBaseDocColumn)
        End Function

        Public Sub SetTotalBaseDocNull()
            Me(Me.tableDtEspecial136Totales.TotalBaseDocColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalBaseFactCobNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.TotalBaseFactCobColumn)
        End Function

        Public Sub SetTotalBaseFactCobNull()
            Me(Me.tableDtEspecial136Totales.TotalBaseFactCobColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalBaseFactNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.TotalBaseFactColumn)
        End Function

        Public Sub SetTotalBaseFactNull()
            Me(Me.tableDtEspecial136Totales.TotalBaseFactColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalIvaDocCobNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.TotalIvaDocCobColumn)
        End Function

        Public Sub SetTotalIvaDocCobNull()
            Me(Me.tableDtEspecial136Totales.TotalIvaDocCobColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalIvaDocNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.TotalIvaDocColumn)
        End Function

        Public Sub SetTotalIvaDocNull()
            Me(Me.tableDtEspecial136Totales.TotalIvaDocColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalIvaFactCobNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.TotalIvaFactCobColumn)
        End Function

        Public Sub SetTotalIvaFactCobNull()
            Me(Me.tableDtEspecial136Totales.TotalIvaFactCobColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalIvaFactNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136Totales.TotalIvaFactColumn)
        End Function

        Public Sub SetTotalIvaFactNull()
            Me(Me.tableDtEspecial136Totales.TotalIvaFactColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtEspecial136TotalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtEspecial136TotalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtEspecial136TotalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial136TotalesRow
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

    Partial Public Class DtEspecial136TotalFPDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial136TotalFPRow)

        Private columnNumRecibos As Global.System.Data.DataColumn

        Private columnDescMedioCobro As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial136TotalFP"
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

        Public ReadOnly Property NumRecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumRecibos
            End Get
        End Property

        Public ReadOnly Property DescMedioCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMedioCobro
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtEspecial136TotalFPRow
            Get
                Return CType(Me.Rows(index),DtEspecial136TotalFPRow)
            End Get
        End Property

        Public Event DtEspecial136TotalFPRowChanging As DtEspecial136TotalFPRowChangeEventHandler

        Public Event DtEspecial136TotalFPRowChanged As DtEspecial136TotalFPRowChangeEventHandler

        Public Event DtEspecial136TotalFPRowDeleting As DtEspecial136TotalFPRowChangeEventHandler

        Public Event DtEspecial136TotalFPRowDeleted As DtEspecial136TotalFPRowChangeEventHandler

        Public Overloads Sub AddDtEspecial136TotalFPRow(ByVal row As DtEspecial136TotalFPRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial136TotalFPRow(ByVal NumRecibos As Decimal, ByVal DescMedioCobro As String, ByVal Importe As Decimal) As DtEspecial136TotalFPRow
            Dim rowDtEspecial136TotalFPRow As DtEspecial136TotalFPRow = CType(Me.NewRow,DtEspecial136TotalFPRow)
            Dim columnValuesArray() As Object = New Object() {NumRecibos, DescMedioCobro, Importe}
            rowDtEspecial136TotalFPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial136TotalFPRow)
            Return rowDtEspecial136TotalFPRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial136TotalFPDataTable = CType(MyBase.Clone,DtEspecial136TotalFPDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial136TotalFPDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumRecibos = MyBase.Columns("NumRecibos")
            Me.columnDescMedioCobro = MyBase.Columns("DescMedioCobro")
            Me.columnImporte = MyBase.Columns("Importe")
        End Sub

        Private Sub InitClass()
            Me.columnNumRecibos = New Global.System.Data.DataColumn("NumRecibos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumRecibos)
            Me.columnDescMedioCobro = New Global.System.Data.DataColumn("DescMedioCobro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescMedioCobro)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
        End Sub

        Public Function NewDtEspecial136TotalFPRow() As DtEspecial136TotalFPRow
            Return CType(Me.NewRow,DtEspecial136TotalFPRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial136TotalFPRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial136TotalFPRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial136TotalFPRowChanged(Me, New DtEspecial136TotalFPRowChangeEvent(CType(e.Row,DtEspecial136TotalFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial136TotalFPRowChanging(Me, New DtEspecial136TotalFPRowChangeEvent(CType(e.Row,DtEspecial136TotalFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial136TotalFPRowDeleted(Me, New DtEspecial136TotalFPRowChangeEvent(CType(e.Row,DtEspecial136TotalFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial136TotalFPRowDeleting(Me, New DtEspecial136TotalFPRowChangeEvent(CType(e.Row,DtEspecial136TotalFPRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial136TotalFPRow(ByVal row As DtEspecial136TotalFPRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial136TotalFPRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial136TotalFP As DtEspecial136TotalFPDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial136TotalFP = CType(Me.Table,DtEspecial136TotalFPDataTable)
        End Sub

        Public Property NumRecibos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136TotalFP.NumRecibosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumRecibos' in table 'DtEspecial136TotalFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136TotalFP.NumRecibosColumn) = value
            End Set
        End Property

        Public Property DescMedioCobro() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136TotalFP.DescMedioCobroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescMedioCobro' in table 'DtEspecial136TotalFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136TotalFP.DescMedioCobroColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial136TotalFP.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'DtEspecial136TotalFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial136TotalFP.ImporteColumn) = value
            End Set
        End Property

        Public Function IsNumRecibosNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136TotalFP.NumRecibosColumn)
        End Function

        Public Sub SetNumRecibosNull()
            Me(Me.tableDtEspecial136TotalFP.NumRecibosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescMedioCobroNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136TotalFP.DescMedioCobroColumn)
        End Function

        Public Sub SetDescMedioCobroNull()
            Me(Me.tableDtEspecial136TotalFP.DescMedioCobroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial136TotalFP.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableDtEspecial136TotalFP.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtEspecial136TotalFPRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtEspecial136TotalFPRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtEspecial136TotalFPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial136TotalFPRow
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

    Partial Public Class DtArticulosVentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtArticulosVentaRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescCodFamilia As Global.System.Data.DataColumn

        Private columnDescDepartamento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnCodFamilia As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtArticulosVenta"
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

        Public ReadOnly Property DescCodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescCodFamilia
            End Get
        End Property

        Public ReadOnly Property DescDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescDepartamento
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtArticulosVentaRow
            Get
                Return CType(Me.Rows(index),DtArticulosVentaRow)
            End Get
        End Property

        Public Event DtArticulosVentaRowChanging As DtArticulosVentaRowChangeEventHandler

        Public Event DtArticulosVentaRowChanged As DtArticulosVentaRowChangeEventHandler

        Public Event DtArticulosVentaRowDeleting As DtArticulosVentaRowChangeEventHandler

        Public Event DtArticulosVentaRowDeleted As DtArticulosVentaRowChangeEventHandler

        Public Overloads Sub AddDtArticulosVentaRow(ByVal row As DtArticulosVentaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtArticulosVentaRow(ByVal PLU As Decimal, ByVal DescCodFamilia As String, ByVal DescDepartamento As String, ByVal Descripcion As String, ByVal Descripcion_Auxiliar As String, ByVal CodFamilia As String, ByVal Departamento As Decimal, ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Turno As Decimal, ByVal Unidades As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal Total_Real_Linea As Decimal) As DtArticulosVentaRow
            Dim rowDtArticulosVentaRow As DtArticulosVentaRow = CType(Me.NewRow,DtArticulosVentaRow)
            Dim columnValuesArray() As Object = New Object() {PLU, DescCodFamilia, DescDepartamento, Descripcion, Descripcion_Auxiliar, CodFamilia, Departamento, Fecha, Terminal, Total_Base_Comb_Real_Linea, Turno, Unidades, PLU_Aux_Combinado, Total_Aux_Comb_Real_Linea, Total_Real_Linea}
            rowDtArticulosVentaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtArticulosVentaRow)
            Return rowDtArticulosVentaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtArticulosVentaDataTable = CType(MyBase.Clone,DtArticulosVentaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtArticulosVentaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescCodFamilia = MyBase.Columns("DescCodFamilia")
            Me.columnDescDepartamento = MyBase.Columns("DescDepartamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescCodFamilia = New Global.System.Data.DataColumn("DescCodFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescCodFamilia)
            Me.columnDescDepartamento = New Global.System.Data.DataColumn("DescDepartamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescDepartamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
        End Sub

        Public Function NewDtArticulosVentaRow() As DtArticulosVentaRow
            Return CType(Me.NewRow,DtArticulosVentaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtArticulosVentaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtArticulosVentaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtArticulosVentaRowChanged(Me, New DtArticulosVentaRowChangeEvent(CType(e.Row,DtArticulosVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtArticulosVentaRowChanging(Me, New DtArticulosVentaRowChangeEvent(CType(e.Row,DtArticulosVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtArticulosVentaRowDeleted(Me, New DtArticulosVentaRowChangeEvent(CType(e.Row,DtArticulosVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtArticulosVentaRowDeleting(Me, New DtArticulosVentaRowChangeEvent(CType(e.Row,DtArticulosVentaRow), e.Action))
        End Sub

        Public Sub RemoveDtArticulosVentaRow(ByVal row As DtArticulosVentaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtArticulosVentaRow
        Inherits Global.System.Data.DataRow

        Private tableDtArticulosVenta As DtArticulosVentaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtArticulosVenta = CType(Me.Table,DtArticulosVentaDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.PLUColumn) = value
            End Set
        End Property

        Public Property DescCodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.DescCodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescCodFamilia' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.DescCodFamiliaColumn) = value
            End Set
        End Property

        Public Property DescDepartamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.DescDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescDepartamento' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.DescDepartamentoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.DescripcionColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property CodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.CodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.CodFamiliaColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.FechaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.TerminalColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.Total_Base_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Real_Linea' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.Total_Base_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.TurnoColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.UnidadesColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.Total_Aux_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Real_Linea' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.Total_Aux_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtArticulosVenta.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtArticulosVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtArticulosVenta.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtArticulosVenta.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.DescCodFamiliaColumn)
        End Function

        Public Sub SetDescCodFamiliaNull()
            Me(Me.tableDtArticulosVenta.DescCodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.DescDepartamentoColumn)
        End Function

        Public Sub SetDescDepartamentoNull()
            Me(Me.tableDtArticulosVenta.DescDepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtArticulosVenta.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtArticulosVenta.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableDtArticulosVenta.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtArticulosVenta.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtArticulosVenta.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtArticulosVenta.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.Total_Base_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Real_LineaNull()
            Me(Me.tableDtArticulosVenta.Total_Base_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTurnoNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.TurnoColumn)
        End Function

        Public Sub SetTurnoNull()
            Me(Me.tableDtArticulosVenta.TurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtArticulosVenta.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtArticulosVenta.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.Total_Aux_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Real_LineaNull()
            Me(Me.tableDtArticulosVenta.Total_Aux_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtArticulosVenta.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtArticulosVenta.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtArticulosVentaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtArticulosVentaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtArticulosVentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtArticulosVentaRow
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

    Partial Public Class DtDetalleVentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDetalleVentaRow)

        Private columnCodFamilia As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnDescCodFamilia As Global.System.Data.DataColumn

        Private columnDescDepartamento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLUEnlace As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPLUCompuesto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDetalleVenta"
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

        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property DescCodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescCodFamilia
            End Get
        End Property

        Public ReadOnly Property DescDepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescDepartamento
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property PLUEnlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLUEnlace
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PLUCompuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLUCompuesto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDetalleVentaRow
            Get
                Return CType(Me.Rows(index),DtDetalleVentaRow)
            End Get
        End Property

        Public Event DtDetalleVentaRowChanging As DtDetalleVentaRowChangeEventHandler

        Public Event DtDetalleVentaRowChanged As DtDetalleVentaRowChangeEventHandler

        Public Event DtDetalleVentaRowDeleting As DtDetalleVentaRowChangeEventHandler

        Public Event DtDetalleVentaRowDeleted As DtDetalleVentaRowChangeEventHandler

        Public Overloads Sub AddDtDetalleVentaRow(ByVal row As DtDetalleVentaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDetalleVentaRow(ByVal CodFamilia As String, ByVal Departamento As Decimal, ByVal DescCodFamilia As String, ByVal DescDepartamento As String, ByVal Descripcion As String, ByVal Fecha As Date, ByVal PLU As Decimal, ByVal PLUEnlace As Decimal, ByVal Terminal As Decimal, ByVal Total_Real_Linea As Decimal, ByVal Turno As Decimal, ByVal Unidades As Decimal, ByVal PLUCompuesto As Decimal) As DtDetalleVentaRow
            Dim rowDtDetalleVentaRow As DtDetalleVentaRow = CType(Me.NewRow,DtDetalleVentaRow)
            Dim columnValuesArray() As Object = New Object() {CodFamilia, Departamento, DescCodFamilia, DescDepartamento, Descripcion, Fecha, PLU, PLUEnlace, Terminal, Total_Real_Linea, Turno, Unidades, PLUCompuesto}
            rowDtDetalleVentaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDetalleVentaRow)
            Return rowDtDetalleVentaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDetalleVentaDataTable = CType(MyBase.Clone,DtDetalleVentaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDetalleVentaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDescCodFamilia = MyBase.Columns("DescCodFamilia")
            Me.columnDescDepartamento = MyBase.Columns("DescDepartamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLUEnlace = MyBase.Columns("PLUEnlace")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPLUCompuesto = MyBase.Columns("PLUCompuesto")
        End Sub

        Private Sub InitClass()
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDescCodFamilia = New Global.System.Data.DataColumn("DescCodFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescCodFamilia)
            Me.columnDescDepartamento = New Global.System.Data.DataColumn("DescDepartamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescDepartamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLUEnlace = New Global.System.Data.DataColumn("PLUEnlace", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLUEnlace)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPLUCompuesto = New Global.System.Data.DataColumn("PLUCompuesto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLUCompuesto)
        End Sub

        Public Function NewDtDetalleVentaRow() As DtDetalleVentaRow
            Return CType(Me.NewRow,DtDetalleVentaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDetalleVentaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDetalleVentaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDetalleVentaRowChanged(Me, New DtDetalleVentaRowChangeEvent(CType(e.Row,DtDetalleVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDetalleVentaRowChanging(Me, New DtDetalleVentaRowChangeEvent(CType(e.Row,DtDetalleVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDetalleVentaRowDeleted(Me, New DtDetalleVentaRowChangeEvent(CType(e.Row,DtDetalleVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDetalleVentaRowDeleting(Me, New DtDetalleVentaRowChangeEvent(CType(e.Row,DtDetalleVentaRow), e.Action))
        End Sub

        Public Sub RemoveDtDetalleVentaRow(ByVal row As DtDetalleVentaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDetalleVentaRow
        Inherits Global.System.Data.DataRow

        Private tableDtDetalleVenta As DtDetalleVentaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDetalleVenta = CType(Me.Table,DtDetalleVentaDataTable)
        End Sub

        Public Property CodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.CodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.CodFamiliaColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.DepartamentoColumn) = value
            End Set
        End Property

        Public Property DescCodFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.DescCodFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescCodFamilia' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.DescCodFamiliaColumn) = value
            End Set
        End Property

        Public Property DescDepartamento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.DescDepartamentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescDepartamento' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.DescDepartamentoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.DescripcionColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.FechaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.PLUColumn) = value
            End Set
        End Property

        Public Property PLUEnlace() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.PLUEnlaceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLUEnlace' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.PLUEnlaceColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.TerminalColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.TurnoColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.UnidadesColumn) = value
            End Set
        End Property

        Public Property PLUCompuesto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleVenta.PLUCompuestoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLUCompuesto' in table 'DtDetalleVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleVenta.PLUCompuestoColumn) = value
            End Set
        End Property

        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableDtDetalleVenta.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtDetalleVenta.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.DescCodFamiliaColumn)
        End Function

        Public Sub SetDescCodFamiliaNull()
            Me(Me.tableDtDetalleVenta.DescCodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.DescDepartamentoColumn)
        End Function

        Public Sub SetDescDepartamentoNull()
            Me(Me.tableDtDetalleVenta.DescDepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtDetalleVenta.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDetalleVenta.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtDetalleVenta.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUEnlaceNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.PLUEnlaceColumn)
        End Function

        Public Sub SetPLUEnlaceNull()
            Me(Me.tableDtDetalleVenta.PLUEnlaceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDetalleVenta.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtDetalleVenta.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTurnoNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.TurnoColumn)
        End Function

        Public Sub SetTurnoNull()
            Me(Me.tableDtDetalleVenta.TurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtDetalleVenta.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUCompuestoNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleVenta.PLUCompuestoColumn)
        End Function

        Public Sub SetPLUCompuestoNull()
            Me(Me.tableDtDetalleVenta.PLUCompuestoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDetalleVentaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDetalleVentaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDetalleVentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDetalleVentaRow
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

    Partial Public Class DtCompraVentaPLUTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCompraVentaPLUTyCRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnModelo As Global.System.Data.DataColumn

        Private columnColor As Global.System.Data.DataColumn

        Private columnTalla As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        Private columnPrecioCoste As Global.System.Data.DataColumn

        Private columnPrecioVenta As Global.System.Data.DataColumn

        Private columnTemporada As Global.System.Data.DataColumn

        Private columnProveedor As Global.System.Data.DataColumn

        Private columnNom_Proveedor As Global.System.Data.DataColumn

        Private columnTyC_Completo As Global.System.Data.DataColumn

        Private columnUdsCompra As Global.System.Data.DataColumn

        Private columnFamilia As Global.System.Data.DataColumn

        Private columnDescFamilia As Global.System.Data.DataColumn

        Private columnSubFamilia As Global.System.Data.DataColumn

        Private columnDescSubFamilia As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCompraVentaPLUTyC"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ModeloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelo
            End Get
        End Property

        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property

        Public ReadOnly Property TallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTalla
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property PrecioCosteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCoste
            End Get
        End Property

        Public ReadOnly Property PrecioVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVenta
            End Get
        End Property

        Public ReadOnly Property TemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemporada
            End Get
        End Property

        Public ReadOnly Property ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor
            End Get
        End Property

        Public ReadOnly Property Nom_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_Proveedor
            End Get
        End Property

        Public ReadOnly Property TyC_CompletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyC_Completo
            End Get
        End Property

        Public ReadOnly Property UdsCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsCompra
            End Get
        End Property

        Public ReadOnly Property FamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilia
            End Get
        End Property

        Public ReadOnly Property DescFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescFamilia
            End Get
        End Property

        Public ReadOnly Property SubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamilia
            End Get
        End Property

        Public ReadOnly Property DescSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescSubFamilia
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtCompraVentaPLUTyCRow
            Get
                Return CType(Me.Rows(index),DtCompraVentaPLUTyCRow)
            End Get
        End Property

        Public Event DtCompraVentaPLUTyCRowChanging As DtCompraVentaPLUTyCRowChangeEventHandler

        Public Event DtCompraVentaPLUTyCRowChanged As DtCompraVentaPLUTyCRowChangeEventHandler

        Public Event DtCompraVentaPLUTyCRowDeleting As DtCompraVentaPLUTyCRowChangeEventHandler

        Public Event DtCompraVentaPLUTyCRowDeleted As DtCompraVentaPLUTyCRowChangeEventHandler

        Public Overloads Sub AddDtCompraVentaPLUTyCRow(ByVal row As DtCompraVentaPLUTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtCompraVentaPLUTyCRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Modelo As String, ByVal Color As String, ByVal Talla As String, ByVal Uds As Decimal, ByVal PrecioCoste As Decimal, ByVal PrecioVenta As Decimal, ByVal Temporada As String, ByVal Proveedor As Decimal, ByVal Nom_Proveedor As String, ByVal TyC_Completo As String, ByVal UdsCompra As Decimal, ByVal Familia As Decimal, ByVal DescFamilia As String, ByVal SubFamilia As Decimal, ByVal DescSubFamilia As String) As DtCompraVentaPLUTyCRow
            Dim rowDtCompraVentaPLUTyCRow As DtCompraVentaPLUTyCRow = CType(Me.NewRow,DtCompraVentaPLUTyCRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Modelo, Color, Talla, Uds, PrecioCoste, PrecioVenta, Temporada, Proveedor, Nom_Proveedor, TyC_Completo, UdsCompra, Familia, DescFamilia, SubFamilia, DescSubFamilia}
            rowDtCompraVentaPLUTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCompraVentaPLUTyCRow)
            Return rowDtCompraVentaPLUTyCRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCompraVentaPLUTyCDataTable = CType(MyBase.Clone,DtCompraVentaPLUTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCompraVentaPLUTyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnModelo = MyBase.Columns("Modelo")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnTalla = MyBase.Columns("Talla")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnPrecioCoste = MyBase.Columns("PrecioCoste")
            Me.columnPrecioVenta = MyBase.Columns("PrecioVenta")
            Me.columnTemporada = MyBase.Columns("Temporada")
            Me.columnProveedor = MyBase.Columns("Proveedor")
            Me.columnNom_Proveedor = MyBase.Columns("Nom_Proveedor")
            Me.columnTyC_Completo = MyBase.Columns("TyC_Completo")
            Me.columnUdsCompra = MyBase.Columns("UdsCompra")
            Me.columnFamilia = MyBase.Columns("Familia")
            Me.columnDescFamilia = MyBase.Columns("DescFamilia")
            Me.columnSubFamilia = MyBase.Columns("SubFamilia")
            Me.columnDescSubFamilia = MyBase.Columns("DescSubFamilia")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnModelo = New Global.System.Data.DataColumn("Modelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelo)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnTalla = New Global.System.Data.DataColumn("Talla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTalla)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnPrecioCoste = New Global.System.Data.DataColumn("PrecioCoste", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCoste)
            Me.columnPrecioVenta = New Global.System.Data.DataColumn("PrecioVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVenta)
            Me.columnTemporada = New Global.System.Data.DataColumn("Temporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemporada)
            Me.columnProveedor = New Global.System.Data.DataColumn("Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor)
            Me.columnNom_Proveedor = New Global.System.Data.DataColumn("Nom_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Proveedor)
            Me.columnTyC_Completo = New Global.System.Data.DataColumn("TyC_Completo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyC_Completo)
            Me.columnUdsCompra = New Global.System.Data.DataColumn("UdsCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsCompra)
            Me.columnFamilia = New Global.System.Data.DataColumn("Familia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia)
            Me.columnDescFamilia = New Global.System.Data.DataColumn("DescFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescFamilia)
            Me.columnSubFamilia = New Global.System.Data.DataColumn("SubFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamilia)
            Me.columnDescSubFamilia = New Global.System.Data.DataColumn("DescSubFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescSubFamilia)
        End Sub

        Public Function NewDtCompraVentaPLUTyCRow() As DtCompraVentaPLUTyCRow
            Return CType(Me.NewRow,DtCompraVentaPLUTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCompraVentaPLUTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCompraVentaPLUTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCompraVentaPLUTyCRowChanged(Me, New DtCompraVentaPLUTyCRowChangeEvent(CType(e.Row,DtCompraVentaPLUTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCompraVentaPLUTyCRowChanging(Me, New DtCompraVentaPLUTyCRowChangeEvent(CType(e.Row,DtCompraVentaPLUTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCompraVentaPLUTyCRowDeleted(Me, New DtCompraVentaPLUTyCRowChangeEvent(CType(e.Row,DtCompraVentaPLUTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCompraVentaPLUTyCRowDeleting(Me, New DtCompraVentaPLUTyCRowChangeEvent(CType(e.Row,DtCompraVentaPLUTyCRow), e.Action))
        End Sub

        Public Sub RemoveDtCompraVentaPLUTyCRow(ByVal row As DtCompraVentaPLUTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCompraVentaPLUTyCRow
        Inherits Global.System.Data.DataRow

        Private tableDtCompraVentaPLUTyC As DtCompraVentaPLUTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCompraVentaPLUTyC = CType(Me.Table,DtCompraVentaPLUTyCDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.DescripcionColumn) = value
            End Set
        End Property

        Public Property Modelo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.ModeloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modelo' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.ModeloColumn) = value
            End Set
        End Property

        Public Property Color() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.ColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.ColorColumn) = value
            End Set
        End Property

        Public Property Talla() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.TallaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Talla' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.TallaColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.UdsColumn) = value
            End Set
        End Property

        Public Property PrecioCoste() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.PrecioCosteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioCoste' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.PrecioCosteColumn) = value
            End Set
        End Property

        Public Property PrecioVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.PrecioVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrecioVenta' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.PrecioVentaColumn) = value
            End Set
        End Property

        Public Property Temporada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.TemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temporada' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.TemporadaColumn) = value
            End Set
        End Property

        Public Property Proveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.ProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.ProveedorColumn) = value
            End Set
        End Property

        Public Property Nom_Proveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.Nom_ProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Proveedor' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.Nom_ProveedorColumn) = value
            End Set
        End Property

        Public Property TyC_Completo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.TyC_CompletoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyC_Completo' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.TyC_CompletoColumn) = value
            End Set
        End Property

        Public Property UdsCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.UdsCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCompra' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.UdsCompraColumn) = value
            End Set
        End Property

        Public Property Familia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.FamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familia' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.FamiliaColumn) = value
            End Set
        End Property

        Public Property DescFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.DescFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescFamilia' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.DescFamiliaColumn) = value
            End Set
        End Property

        Public Property SubFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.SubFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubFamilia' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.SubFamiliaColumn) = value
            End Set
        End Property

        Public Property DescSubFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtCompraVentaPLUTyC.DescSubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescSubFamilia' in table 'DtCompraVentaPLUTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCompraVentaPLUTyC.DescSubFamiliaColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtCompraVentaPLUTyC.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtCompraVentaPLUTyC.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsModeloNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.ModeloColumn)
        End Function

        Public Sub SetModeloNull()
            Me(Me.tableDtCompraVentaPLUTyC.ModeloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.ColorColumn)
        End Function

        Public Sub SetColorNull()
            Me(Me.tableDtCompraVentaPLUTyC.ColorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTallaNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.TallaColumn)
        End Function

        Public Sub SetTallaNull()
            Me(Me.tableDtCompraVentaPLUTyC.TallaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableDtCompraVentaPLUTyC.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioCosteNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.PrecioCosteColumn)
        End Function

        Public Sub SetPrecioCosteNull()
            Me(Me.tableDtCompraVentaPLUTyC.PrecioCosteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioVentaNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.PrecioVentaColumn)
        End Function

        Public Sub SetPrecioVentaNull()
            Me(Me.tableDtCompraVentaPLUTyC.PrecioVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTemporadaNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.TemporadaColumn)
        End Function

        Public Sub SetTemporadaNull()
            Me(Me.tableDtCompraVentaPLUTyC.TemporadaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedorNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.ProveedorColumn)
        End Function

        Public Sub SetProveedorNull()
            Me(Me.tableDtCompraVentaPLUTyC.ProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNom_ProveedorNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.Nom_ProveedorColumn)
        End Function

        Public Sub SetNom_ProveedorNull()
            Me(Me.tableDtCompraVentaPLUTyC.Nom_ProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTyC_CompletoNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.TyC_CompletoColumn)
        End Function

        Public Sub SetTyC_CompletoNull()
            Me(Me.tableDtCompraVentaPLUTyC.TyC_CompletoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCompraNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.UdsCompraColumn)
        End Function

        Public Sub SetUdsCompraNull()
            Me(Me.tableDtCompraVentaPLUTyC.UdsCompraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.FamiliaColumn)
        End Function

        Public Sub SetFamiliaNull()
            Me(Me.tableDtCompraVentaPLUTyC.FamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.DescFamiliaColumn)
        End Function

        Public Sub SetDescFamiliaNull()
            Me(Me.tableDtCompraVentaPLUTyC.DescFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.SubFamiliaColumn)
        End Function

        Public Sub SetSubFamiliaNull()
            Me(Me.tableDtCompraVentaPLUTyC.SubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtCompraVentaPLUTyC.DescSubFamiliaColumn)
        End Function

        Public Sub SetDescSubFamiliaNull()
            Me(Me.tableDtCompraVentaPLUTyC.DescSubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtCompraVentaPLUTyCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtCompraVentaPLUTyCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtCompraVentaPLUTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtCompraVentaPLUTyCRow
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

    Partial Public Class DtAlba1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtAlba1Row)

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnCodigo_TipoArticulo As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtAlba1"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Codigo_TipoArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_TipoArticulo
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtAlba1Row
            Get
                Return CType(Me.Rows(index),DtAlba1Row)
            End Get
        End Property

        Public Event DtAlba1RowChanging As DtAlba1RowChangeEventHandler

        Public Event DtAlba1RowChanged As DtAlba1RowChangeEventHandler

        Public Event DtAlba1RowDeleting As DtAlba1RowChangeEventHandler

        Public Event DtAlba1RowDeleted As DtAlba1RowChangeEventHandler

        Public Overloads Sub AddDtAlba1Row(ByVal row As DtAlba1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtAlba1Row(ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Fecha As Date, ByVal Codigo_TipoArticulo As String, ByVal Total As Decimal, ByVal Salon As Decimal, ByVal Total_Documento As Decimal, ByVal Comensales As Decimal, ByVal Mesa As Decimal, ByVal Serie As String, ByVal Numero As Decimal) As DtAlba1Row
            Dim rowDtAlba1Row As DtAlba1Row = CType(Me.NewRow,DtAlba1Row)
            Dim columnValuesArray() As Object = New Object() {Codigo_Cliente, Nombre_Cliente, Fecha, Codigo_TipoArticulo, Total, Salon, Total_Documento, Comensales, Mesa, Serie, Numero}
            rowDtAlba1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtAlba1Row)
            Return rowDtAlba1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtAlba1DataTable = CType(MyBase.Clone,DtAlba1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtAlba1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCodigo_TipoArticulo = MyBase.Columns("Codigo_TipoArticulo")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCodigo_TipoArticulo = New Global.System.Data.DataColumn("Codigo_TipoArticulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_TipoArticulo)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
        End Sub

        Public Function NewDtAlba1Row() As DtAlba1Row
            Return CType(Me.NewRow,DtAlba1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtAlba1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtAlba1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtAlba1RowChanged(Me, New DtAlba1RowChangeEvent(CType(e.Row,DtAlba1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtAlba1RowChanging(Me, New DtAlba1RowChangeEvent(CType(e.Row,DtAlba1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtAlba1RowDeleted(Me, New DtAlba1RowChangeEvent(CType(e.Row,DtAlba1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtAlba1RowDeleting(Me, New DtAlba1RowChangeEvent(CType(e.Row,DtAlba1Row), e.Action))
        End Sub

        Public Sub RemoveDtAlba1Row(ByVal row As DtAlba1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtAlba1Row
        Inherits Global.System.Data.DataRow

        Private tableDtAlba1 As DtAlba1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtAlba1 = CType(Me.Table,DtAlba1DataTable)
        End Sub

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.FechaColumn) = value
            End Set
        End Property

        Public Property Codigo_TipoArticulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.Codigo_TipoArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_TipoArticulo' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.Codigo_TipoArticuloColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.TotalColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.SalonColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.ComensalesColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.MesaColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlba1.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlba1.NumeroColumn) = value
            End Set
        End Property

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtAlba1.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtAlba1.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtAlba1.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_TipoArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.Codigo_TipoArticuloColumn)
        End Function

        Public Sub SetCodigo_TipoArticuloNull()
            Me(Me.tableDtAlba1.Codigo_TipoArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtAlba1.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSalonNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.SalonColumn)
        End Function

        Public Sub SetSalonNull()
            Me(Me.tableDtAlba1.SalonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtAlba1.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtAlba1.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtAlba1.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtAlba1.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtAlba1.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtAlba1.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtAlba1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtAlba1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtAlba1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtAlba1Row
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

    Partial Public Class DtFinalAlba1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtFinalAlba1Row)

        Private columnFecha As Global.System.Data.DataColumn

        Private columnFactura1_1 As Global.System.Data.DataColumn

        Private columnFactura1_2 As Global.System.Data.DataColumn

        Private columnFactura1_3 As Global.System.Data.DataColumn

        Private columnFactura1_4 As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnFactura2_1 As Global.System.Data.DataColumn

        Private columnFactura2_2 As Global.System.Data.DataColumn

        Private columnFactura2_3 As Global.System.Data.DataColumn

        Private columnFactura2_4 As Global.System.Data.DataColumn

        Private columnFactura3_1 As Global.System.Data.DataColumn

        Private columnFactura3_2 As Global.System.Data.DataColumn

        Private columnFactura3_3 As Global.System.Data.DataColumn

        Private columnFactura3_4 As Global.System.Data.DataColumn

        Private columnFactura4_1 As Global.System.Data.DataColumn

        Private columnFactura4_2 As Global.System.Data.DataColumn

        Private columnFactura4_3 As Global.System.Data.DataColumn

        Private columnFactura4_4 As Global.System.Data.DataColumn

        Private columnFactura5_1 As Global.System.Data.DataColumn

        Private columnFactura5_2 As Global.System.Data.DataColumn

        Private columnFactura5_3 As Global.System.Data.DataColumn

        Private columnFactura5_4 As Global.System.Data.DataColumn

        Private columnFactura6_1 As Global.System.Data.DataColumn

        Private columnFactura6_2 As Global.System.Data.DataColumn

        Private columnFactura6_3 As Global.System.Data.DataColumn

        Private columnFactura6_4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtFinalAlba1"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Factura1_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura1_1
            End Get
        End Property

        Public ReadOnly Property Factura1_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura1_2
            End Get
        End Property

        Public ReadOnly Property Factura1_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura1_3
            End Get
        End Property

        Public ReadOnly Property Factura1_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura1_4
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

        Public ReadOnly Property Factura2_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura2_1
            End Get
        End Property

        Public ReadOnly Property Factura2_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura2_2
            End Get
        End Property

        Public ReadOnly Property Factura2_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura2_3
            End Get
        End Property

        Public ReadOnly Property Factura2_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura2_4
            End Get
        End Property

        Public ReadOnly Property Factura3_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura3_1
            End Get
        End Property

        Public ReadOnly Property Factura3_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura3_2
            End Get
        End Property

        Public ReadOnly Property Factura3_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura3_3
            End Get
        End Property

        Public ReadOnly Property Factura3_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura3_4
            End Get
        End Property

        Public ReadOnly Property Factura4_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura4_1
            End Get
        End Property

        Public ReadOnly Property Factura4_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura4_2
            End Get
        End Property

        Public ReadOnly Property Factura4_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura4_3
            End Get
        End Property

        Public ReadOnly Property Factura4_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura4_4
            End Get
        End Property

        Public ReadOnly Property Factura5_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura5_1
            End Get
        End Property

        Public ReadOnly Property Factura5_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura5_2
            End Get
        End Property

        Public ReadOnly Property Factura5_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura5_3
            End Get
        End Property

        Public ReadOnly Property Factura5_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura5_4
            End Get
        End Property

        Public ReadOnly Property Factura6_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura6_1
            End Get
        End Property

        Public ReadOnly Property Factura6_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura6_2
            End Get
        End Property

        Public ReadOnly Property Factura6_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura6_3
            End Get
        End Property

        Public ReadOnly Property Factura6_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura6_4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtFinalAlba1Row
            Get
                Return CType(Me.Rows(index),DtFinalAlba1Row)
            End Get
        End Property

        Public Event DtFinalAlba1RowChanging As DtFinalAlba1RowChangeEventHandler

        Public Event DtFinalAlba1RowChanged As DtFinalAlba1RowChangeEventHandler

        Public Event DtFinalAlba1RowDeleting As DtFinalAlba1RowChangeEventHandler

        Public Event DtFinalAlba1RowDeleted As DtFinalAlba1RowChangeEventHandler

        Public Overloads Sub AddDtFinalAlba1Row(ByVal row As DtFinalAlba1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtFinalAlba1Row(ByVal Fecha As Date, ByVal Factura1_1 As Decimal, ByVal Factura1_2 As Decimal, ByVal Factura1_3 As Decimal, ByVal Factura1_4 As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Factura2_1 As Decimal, ByVal Factura2_2 As Decimal, ByVal Factura2_3 As Decimal, ByVal Factura2_4 As Decimal, ByVal Factura3_1 As Decimal, ByVal Factura3_2 As Decimal, ByVal Factura3_3 As Decimal, ByVal Factura3_4 As Decimal, ByVal Factura4_1 As Decimal, ByVal Factura4_2 As Decimal, ByVal Factura4_3 As Decimal, ByVal Factura4_4 As Decimal, ByVal Factura5_1 As Decimal, ByVal Factura5_2 As Decimal, ByVal Factura5_3 As Decimal, ByVal Factura5_4 As Decimal, ByVal Factura6_1 As Decimal, ByVal Factura6_2 As Decimal, ByVal Factura6_3 As Decimal, ByVal Factura6_4 As Decimal) As DtFinalAlba1Row
            Dim rowDtFinalAlba1Row As DtFinalAlba1Row = CType(Me.NewRow,DtFinalAlba1Row)
            Dim columnValuesArray() As Object = New Object() {Fecha, Factura1_1, Factura1_2, Factura1_3, Factura1_4, Codigo_Cliente, Nombre_Cliente, Factura2_1, Factura2_2, Factura2_3, Factura2_4, Factura3_1, Factura3_2, Factura3_3, Factura3_4, Factura4_1, Factura4_2, Factura4_3, Factura4_4, Factura5_1, Factura5_2, Factura5_3, Factura5_4, Factura6_1, Factura6_2, Factura6_3, Factura6_4}
            rowDtFinalAlba1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtFinalAlba1Row)
            Return rowDtFinalAlba1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtFinalAlba1DataTable = CType(MyBase.Clone,DtFinalAlba1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtFinalAlba1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnFactura1_1 = MyBase.Columns("Factura1_1")
            Me.columnFactura1_2 = MyBase.Columns("Factura1_2")
            Me.columnFactura1_3 = MyBase.Columns("Factura1_3")
            Me.columnFactura1_4 = MyBase.Columns("Factura1_4")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnFactura2_1 = MyBase.Columns("Factura2_1")
            Me.columnFactura2_2 = MyBase.Columns("Factura2_2")
            Me.columnFactura2_3 = MyBase.Columns("Factura2_3")
            Me.columnFactura2_4 = MyBase.Columns("Factura2_4")
            Me.columnFactura3_1 = MyBase.Columns("Factura3_1")
            Me.columnFactura3_2 = MyBase.Columns("Factura3_2")
            Me.columnFactura3_3 = MyBase.Columns("Factura3_3")
            Me.columnFactura3_4 = MyBase.Columns("Factura3_4")
            Me.columnFactura4_1 = MyBase.Columns("Factura4_1")
            Me.columnFactura4_2 = MyBase.Columns("Factura4_2")
            Me.columnFactura4_3 = MyBase.Columns("Factura4_3")
            Me.columnFactura4_4 = MyBase.Columns("Factura4_4")
            Me.columnFactura5_1 = MyBase.Columns("Factura5_1")
            Me.columnFactura5_2 = MyBase.Columns("Factura5_2")
            Me.columnFactura5_3 = MyBase.Columns("Factura5_3")
            Me.columnFactura5_4 = MyBase.Columns("Factura5_4")
            Me.columnFactura6_1 = MyBase.Columns("Factura6_1")
            Me.columnFactura6_2 = MyBase.Columns("Factura6_2")
            Me.columnFactura6_3 = MyBase.Columns("Factura6_3")
            Me.columnFactura6_4 = MyBase.Columns("Factura6_4")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnFactura1_1 = New Global.System.Data.DataColumn("Factura1_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura1_1)
            Me.columnFactura1_2 = New Global.System.Data.DataColumn("Factura1_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura1_2)
            Me.columnFactura1_3 = New Global.System.Data.DataColumn("Factura1_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura1_3)
            Me.columnFactura1_4 = New Global.System.Data.DataColumn("Factura1_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura1_4)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnFactura2_1 = New Global.System.Data.DataColumn("Factura2_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura2_1)
            Me.columnFactura2_2 = New Global.System.Data.DataColumn("Factura2_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura2_2)
            Me.columnFactura2_3 = New Global.System.Data.DataColumn("Factura2_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura2_3)
            Me.columnFactura2_4 = New Global.System.Data.DataColumn("Factura2_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura2_4)
            Me.columnFactura3_1 = New Global.System.Data.DataColumn("Factura3_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura3_1)
            Me.columnFactura3_2 = New Global.System.Data.DataColumn("Factura3_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura3_2)
            Me.columnFactura3_3 = New Global.System.Data.DataColumn("Factura3_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura3_3)
            Me.columnFactura3_4 = New Global.System.Data.DataColumn("Factura3_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura3_4)
            Me.columnFactura4_1 = New Global.System.Data.DataColumn("Factura4_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura4_1)
            Me.columnFactura4_2 = New Global.System.Data.DataColumn("Factura4_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura4_2)
            Me.columnFactura4_3 = New Global.System.Data.DataColumn("Factura4_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura4_3)
            Me.columnFactura4_4 = New Global.System.Data.DataColumn("Factura4_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura4_4)
            Me.columnFactura5_1 = New Global.System.Data.DataColumn("Factura5_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura5_1)
            Me.columnFactura5_2 = New Global.System.Data.DataColumn("Factura5_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura5_2)
            Me.columnFactura5_3 = New Global.System.Data.DataColumn("Factura5_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura5_3)
            Me.columnFactura5_4 = New Global.System.Data.DataColumn("Factura5_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura5_4)
            Me.columnFactura6_1 = New Global.System.Data.DataColumn("Factura6_1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura6_1)
            Me.columnFactura6_2 = New Global.System.Data.DataColumn("Factura6_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura6_2)
            Me.columnFactura6_3 = New Global.System.Data.DataColumn("Factura6_3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura6_3)
            Me.columnFactura6_4 = New Global.System.Data.DataColumn("Factura6_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura6_4)
        End Sub

        Public Function NewDtFinalAlba1Row() As DtFinalAlba1Row
            Return CType(Me.NewRow,DtFinalAlba1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtFinalAlba1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtFinalAlba1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtFinalAlba1RowChanged(Me, New DtFinalAlba1RowChangeEvent(CType(e.Row,DtFinalAlba1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtFinalAlba1RowChanging(Me, New DtFinalAlba1RowChangeEvent(CType(e.Row,DtFinalAlba1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtFinalAlba1RowDeleted(Me, New DtFinalAlba1RowChangeEvent(CType(e.Row,DtFinalAlba1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtFinalAlba1RowDeleting(Me, New DtFinalAlba1RowChangeEvent(CType(e.Row,DtFinalAlba1Row), e.Action))
        End Sub

        Public Sub RemoveDtFinalAlba1Row(ByVal row As DtFinalAlba1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtFinalAlba1Row
        Inherits Global.System.Data.DataRow

        Private tableDtFinalAlba1 As DtFinalAlba1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtFinalAlba1 = CType(Me.Table,DtFinalAlba1DataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.FechaColumn) = value
            End Set
        End Property

        Public Property Factura1_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura1_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura1_1' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura1_1Column) = value
            End Set
        End Property

        Public Property Factura1_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura1_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura1_2' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura1_2Column) = value
            End Set
        End Property

        Public Property Factura1_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura1_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura1_3' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura1_3Column) = value
            End Set
        End Property

        Public Property Factura1_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura1_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura1_4' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura1_4Column) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Factura2_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura2_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura2_1' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura2_1Column) = value
            End Set
        End Property

        Public Property Factura2_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura2_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura2_2' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura2_2Column) = value
            End Set
        End Property

        Public Property Factura2_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura2_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura2_3' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura2_3Column) = value
            End Set
        End Property

        Public Property Factura2_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura2_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura2_4' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura2_4Column) = value
            End Set
        End Property

        Public Property Factura3_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura3_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura3_1' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura3_1Column) = value
            End Set
        End Property

        Public Property Factura3_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura3_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura3_2' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura3_2Column) = value
            End Set
        End Property

        Public Property Factura3_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura3_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura3_3' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura3_3Column) = value
            End Set
        End Property

        Public Property Factura3_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura3_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura3_4' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura3_4Column) = value
            End Set
        End Property

        Public Property Factura4_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura4_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura4_1' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura4_1Column) = value
            End Set
        End Property

        Public Property Factura4_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura4_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura4_2' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura4_2Column) = value
            End Set
        End Property

        Public Property Factura4_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura4_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura4_3' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura4_3Column) = value
            End Set
        End Property

        Public Property Factura4_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura4_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura4_4' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura4_4Column) = value
            End Set
        End Property

        Public Property Factura5_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura5_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura5_1' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura5_1Column) = value
            End Set
        End Property

        Public Property Factura5_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura5_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura5_2' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura5_2Column) = value
            End Set
        End Property

        Public Property Factura5_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura5_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura5_3' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura5_3Column) = value
            End Set
        End Property

        Public Property Factura5_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura5_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura5_4' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura5_4Column) = value
            End Set
        End Property

        Public Property Factura6_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura6_1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura6_1' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura6_1Column) = value
            End Set
        End Property

        Public Property Factura6_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura6_2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura6_2' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura6_2Column) = value
            End Set
        End Property

        Public Property Factura6_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura6_3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura6_3' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura6_3Column) = value
            End Set
        End Property

        Public Property Factura6_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtFinalAlba1.Factura6_4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Factura6_4' in table 'DtFinalAlba1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtFinalAlba1.Factura6_4Column) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtFinalAlba1.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura1_1Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura1_1Column)
        End Function

        Public Sub SetFactura1_1Null()
            Me(Me.tableDtFinalAlba1.Factura1_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura1_2Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura1_2Column)
        End Function

        Public Sub SetFactura1_2Null()
            Me(Me.tableDtFinalAlba1.Factura1_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura1_3Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura1_3Column)
        End Function

        Public Sub SetFactura1_3Null()
            Me(Me.tableDtFinalAlba1.Factura1_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura1_4Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura1_4Column)
        End Function

        Public Sub SetFactura1_4Null()
            Me(Me.tableDtFinalAlba1.Factura1_4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtFinalAlba1.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtFinalAlba1.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura2_1Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura2_1Column)
        End Function

        Public Sub SetFactura2_1Null()
            Me(Me.tableDtFinalAlba1.Factura2_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura2_2Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura2_2Column)
        End Function

        Public Sub SetFactura2_2Null()
            Me(Me.tableDtFinalAlba1.Factura2_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura2_3Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura2_3Column)
        End Function

        Public Sub SetFactura2_3Null()
            Me(Me.tableDtFinalAlba1.Factura2_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura2_4Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura2_4Column)
        End Function

        Public Sub SetFactura2_4Null()
            Me(Me.tableDtFinalAlba1.Factura2_4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura3_1Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura3_1Column)
        End Function

        Public Sub SetFactura3_1Null()
            Me(Me.tableDtFinalAlba1.Factura3_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura3_2Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura3_2Column)
        End Function

        Public Sub SetFactura3_2Null()
            Me(Me.tableDtFinalAlba1.Factura3_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura3_3Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura3_3Column)
        End Function

        Public Sub SetFactura3_3Null()
            Me(Me.tableDtFinalAlba1.Factura3_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura3_4Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura3_4Column)
        End Function

        Public Sub SetFactura3_4Null()
            Me(Me.tableDtFinalAlba1.Factura3_4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura4_1Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura4_1Column)
        End Function

        Public Sub SetFactura4_1Null()
            Me(Me.tableDtFinalAlba1.Factura4_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura4_2Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura4_2Column)
        End Function

        Public Sub SetFactura4_2Null()
            Me(Me.tableDtFinalAlba1.Factura4_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura4_3Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura4_3Column)
        End Function

        Public Sub SetFactura4_3Null()
            Me(Me.tableDtFinalAlba1.Factura4_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura4_4Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura4_4Column)
        End Function

        Public Sub SetFactura4_4Null()
            Me(Me.tableDtFinalAlba1.Factura4_4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura5_1Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura5_1Column)
        End Function

        Public Sub SetFactura5_1Null()
            Me(Me.tableDtFinalAlba1.Factura5_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura5_2Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura5_2Column)
        End Function

        Public Sub SetFactura5_2Null()
            Me(Me.tableDtFinalAlba1.Factura5_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura5_3Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura5_3Column)
        End Function

        Public Sub SetFactura5_3Null()
            Me(Me.tableDtFinalAlba1.Factura5_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura5_4Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura5_4Column)
        End Function

        Public Sub SetFactura5_4Null()
            Me(Me.tableDtFinalAlba1.Factura5_4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura6_1Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura6_1Column)
        End Function

        Public Sub SetFactura6_1Null()
            Me(Me.tableDtFinalAlba1.Factura6_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura6_2Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura6_2Column)
        End Function

        Public Sub SetFactura6_2Null()
            Me(Me.tableDtFinalAlba1.Factura6_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura6_3Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura6_3Column)
        End Function

        Public Sub SetFactura6_3Null()
            Me(Me.tableDtFinalAlba1.Factura6_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFactura6_4Null() As Boolean
            Return Me.IsNull(Me.tableDtFinalAlba1.Factura6_4Column)
        End Function

        Public Sub SetFactura6_4Null()
            Me(Me.tableDtFinalAlba1.Factura6_4Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtFinalAlba1RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtFinalAlba1Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtFinalAlba1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtFinalAlba1Row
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

    Partial Public Class DtEspecial135DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial135Row)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnMedia As Global.System.Data.DataColumn

        Private columnImporte1 As Global.System.Data.DataColumn

        Private columnImporte2 As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial135"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property MediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedia
            End Get
        End Property

        Public ReadOnly Property Importe1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte1
            End Get
        End Property

        Public ReadOnly Property Importe2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte2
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtEspecial135Row
            Get
                Return CType(Me.Rows(index),DtEspecial135Row)
            End Get
        End Property

        Public Event DtEspecial135RowChanging As DtEspecial135RowChangeEventHandler

        Public Event DtEspecial135RowChanged As DtEspecial135RowChangeEventHandler

        Public Event DtEspecial135RowDeleting As DtEspecial135RowChangeEventHandler

        Public Event DtEspecial135RowDeleted As DtEspecial135RowChangeEventHandler

        Public Overloads Sub AddDtEspecial135Row(ByVal row As DtEspecial135Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial135Row(ByVal Codigo As Decimal, ByVal Tipo As Decimal, ByVal Descripcion As String, ByVal Total As Decimal, ByVal Comensales As Decimal, ByVal Media As Decimal, ByVal Importe1 As Decimal, ByVal Importe2 As Decimal, ByVal Fecha As Date) As DtEspecial135Row
            Dim rowDtEspecial135Row As DtEspecial135Row = CType(Me.NewRow,DtEspecial135Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, Tipo, Descripcion, Total, Comensales, Media, Importe1, Importe2, Fecha}
            rowDtEspecial135Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial135Row)
            Return rowDtEspecial135Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial135DataTable = CType(MyBase.Clone,DtEspecial135DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial135DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnMedia = MyBase.Columns("Media")
            Me.columnImporte1 = MyBase.Columns("Importe1")
            Me.columnImporte2 = MyBase.Columns("Importe2")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnMedia = New Global.System.Data.DataColumn("Media", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedia)
            Me.columnImporte1 = New Global.System.Data.DataColumn("Importe1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte1)
            Me.columnImporte2 = New Global.System.Data.DataColumn("Importe2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte2)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
        End Sub

        Public Function NewDtEspecial135Row() As DtEspecial135Row
            Return CType(Me.NewRow,DtEspecial135Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial135Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial135Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial135RowChanged(Me, New DtEspecial135RowChangeEvent(CType(e.Row,DtEspecial135Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial135RowChanging(Me, New DtEspecial135RowChangeEvent(CType(e.Row,DtEspecial135Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial135RowDeleted(Me, New DtEspecial135RowChangeEvent(CType(e.Row,DtEspecial135Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial135RowDeleting(Me, New DtEspecial135RowChangeEvent(CType(e.Row,DtEspecial135Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial135Row(ByVal row As DtEspecial135Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial135Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial135 As DtEspecial135DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial135 = CType(Me.Table,DtEspecial135DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.CodigoColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.TipoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.DescripcionColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.TotalColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.ComensalesColumn) = value
            End Set
        End Property

        Public Property Media() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.MediaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Media' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.MediaColumn) = value
            End Set
        End Property

        Public Property Importe1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.Importe1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe1' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.Importe1Column) = value
            End Set
        End Property

        Public Property Importe2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.Importe2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe2' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.Importe2Column) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial135.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial135' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial135.FechaColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtEspecial135.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtEspecial135.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial135.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtEspecial135.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtEspecial135.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMediaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.MediaColumn)
        End Function

        Public Sub SetMediaNull()
            Me(Me.tableDtEspecial135.MediaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.Importe1Column)
        End Function

        Public Sub SetImporte1Null()
            Me(Me.tableDtEspecial135.Importe1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte2Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.Importe2Column)
        End Function

        Public Sub SetImporte2Null()
            Me(Me.tableDtEspecial135.Importe2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial135.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial135.FechaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtEspecial135RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtEspecial135Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtEspecial135Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial135Row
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

    Partial Public Class DtDocCabe11DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabe11Row)

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNum_Impresiones As Global.System.Data.DataColumn

        Private columnPropina As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe11"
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

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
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

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocCabe11Row
            Get
                Return CType(Me.Rows(index),DtDocCabe11Row)
            End Get
        End Property

        Public Event DtDocCabe11RowChanging As DtDocCabe11RowChangeEventHandler

        Public Event DtDocCabe11RowChanged As DtDocCabe11RowChangeEventHandler

        Public Event DtDocCabe11RowDeleting As DtDocCabe11RowChangeEventHandler

        Public Event DtDocCabe11RowDeleted As DtDocCabe11RowChangeEventHandler

        Public Overloads Sub AddDtDocCabe11Row(ByVal row As DtDocCabe11Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabe11Row(ByVal Forma_Pago As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Numero_Documento As String, ByVal Mesa As Decimal, ByVal Terminal As Decimal, ByVal Num_Impresiones As Decimal, ByVal Propina As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Total_Documento As Decimal, ByVal Fecha As Date, ByVal Comensales As Decimal) As DtDocCabe11Row
            Dim rowDtDocCabe11Row As DtDocCabe11Row = CType(Me.NewRow,DtDocCabe11Row)
            Dim columnValuesArray() As Object = New Object() {Forma_Pago, Serie, Numero, Numero_Documento, Mesa, Terminal, Num_Impresiones, Propina, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, Total_Documento, Fecha, Comensales}
            rowDtDocCabe11Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabe11Row)
            Return rowDtDocCabe11Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe11DataTable = CType(MyBase.Clone,DtDocCabe11DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe11DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnComensales = MyBase.Columns("Comensales")
        End Sub

        Private Sub InitClass()
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
        End Sub

        Public Function NewDtDocCabe11Row() As DtDocCabe11Row
            Return CType(Me.NewRow,DtDocCabe11Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabe11Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabe11Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabe11RowChanged(Me, New DtDocCabe11RowChangeEvent(CType(e.Row,DtDocCabe11Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe11RowChanging(Me, New DtDocCabe11RowChangeEvent(CType(e.Row,DtDocCabe11Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe11RowDeleted(Me, New DtDocCabe11RowChangeEvent(CType(e.Row,DtDocCabe11Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe11RowDeleting(Me, New DtDocCabe11RowChangeEvent(CType(e.Row,DtDocCabe11Row), e.Action))
        End Sub

        Public Sub RemoveDtDocCabe11Row(ByVal row As DtDocCabe11Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabe11Row
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe11 As DtDocCabe11DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe11 = CType(Me.Table,DtDocCabe11DataTable)
        End Sub

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.NumeroColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.MesaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Num_ImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.PropinaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Base5Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.FechaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe11.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDocCabe11' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe11.ComensalesColumn) = value
            End Set
        End Property

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtDocCabe11.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocCabe11.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtDocCabe11.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocCabe11.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtDocCabe11.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocCabe11.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ImpresionesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Num_ImpresionesColumn)
        End Function

        Public Sub SetNum_ImpresionesNull()
            Me(Me.tableDtDocCabe11.Num_ImpresionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.PropinaColumn)
        End Function

        Public Sub SetPropinaNull()
            Me(Me.tableDtDocCabe11.PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocCabe11.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocCabe11.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocCabe11.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocCabe11.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocCabe11.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocCabe11.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocCabe11.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocCabe11.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocCabe11.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocCabe11.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocCabe11.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocCabe11.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocCabe11.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocCabe11.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtDocCabe11.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtDocCabe11.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocCabe11.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe11.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDocCabe11.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocCabe11RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocCabe11Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocCabe11Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabe11Row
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

    Partial Public Class DtDocCabe12DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabe12Row)

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNum_Impresiones As Global.System.Data.DataColumn

        Private columnPropina As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe12"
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

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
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

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocCabe12Row
            Get
                Return CType(Me.Rows(index),DtDocCabe12Row)
            End Get
        End Property

        Public Event DtDocCabe12RowChanging As DtDocCabe12RowChangeEventHandler

        Public Event DtDocCabe12RowChanged As DtDocCabe12RowChangeEventHandler

        Public Event DtDocCabe12RowDeleting As DtDocCabe12RowChangeEventHandler

        Public Event DtDocCabe12RowDeleted As DtDocCabe12RowChangeEventHandler

        Public Overloads Sub AddDtDocCabe12Row(ByVal row As DtDocCabe12Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabe12Row(ByVal Forma_Pago As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Numero_Documento As String, ByVal Mesa As Decimal, ByVal Terminal As Decimal, ByVal Num_Impresiones As Decimal, ByVal Propina As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Total_Documento As Decimal, ByVal Fecha As Date, ByVal Comensales As Decimal) As DtDocCabe12Row
            Dim rowDtDocCabe12Row As DtDocCabe12Row = CType(Me.NewRow,DtDocCabe12Row)
            Dim columnValuesArray() As Object = New Object() {Forma_Pago, Serie, Numero, Numero_Documento, Mesa, Terminal, Num_Impresiones, Propina, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, Total_Documento, Fecha, Comensales}
            rowDtDocCabe12Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabe12Row)
            Return rowDtDocCabe12Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe12DataTable = CType(MyBase.Clone,DtDocCabe12DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe12DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnComensales = MyBase.Columns("Comensales")
        End Sub

        Private Sub InitClass()
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
        End Sub

        Public Function NewDtDocCabe12Row() As DtDocCabe12Row
            Return CType(Me.NewRow,DtDocCabe12Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabe12Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabe12Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabe12RowChanged(Me, New DtDocCabe12RowChangeEvent(CType(e.Row,DtDocCabe12Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe12RowChanging(Me, New DtDocCabe12RowChangeEvent(CType(e.Row,DtDocCabe12Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe12RowDeleted(Me, New DtDocCabe12RowChangeEvent(CType(e.Row,DtDocCabe12Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe12RowDeleting(Me, New DtDocCabe12RowChangeEvent(CType(e.Row,DtDocCabe12Row), e.Action))
        End Sub

        Public Sub RemoveDtDocCabe12Row(ByVal row As DtDocCabe12Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabe12Row
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe12 As DtDocCabe12DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe12 = CType(Me.Table,DtDocCabe12DataTable)
        End Sub

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.NumeroColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.MesaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Num_ImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.PropinaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Base5Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.FechaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe12.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDocCabe12' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe12.ComensalesColumn) = value
            End Set
        End Property

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtDocCabe12.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocCabe12.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtDocCabe12.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocCabe12.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtDocCabe12.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocCabe12.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ImpresionesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Num_ImpresionesColumn)
        End Function

        Public Sub SetNum_ImpresionesNull()
            Me(Me.tableDtDocCabe12.Num_ImpresionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.PropinaColumn)
        End Function

        Public Sub SetPropinaNull()
            Me(Me.tableDtDocCabe12.PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocCabe12.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocCabe12.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocCabe12.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocCabe12.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocCabe12.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocCabe12.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocCabe12.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocCabe12.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocCabe12.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocCabe12.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocCabe12.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocCabe12.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocCabe12.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocCabe12.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtDocCabe12.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtDocCabe12.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocCabe12.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe12.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDocCabe12.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocCabe12RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocCabe12Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocCabe12Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabe12Row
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

    Partial Public Class DtDocCabe13DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabe13Row)

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNum_Impresiones As Global.System.Data.DataColumn

        Private columnPropina As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe13"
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

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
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

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocCabe13Row
            Get
                Return CType(Me.Rows(index),DtDocCabe13Row)
            End Get
        End Property

        Public Event DtDocCabe13RowChanging As DtDocCabe13RowChangeEventHandler

        Public Event DtDocCabe13RowChanged As DtDocCabe13RowChangeEventHandler

        Public Event DtDocCabe13RowDeleting As DtDocCabe13RowChangeEventHandler

        Public Event DtDocCabe13RowDeleted As DtDocCabe13RowChangeEventHandler

        Public Overloads Sub AddDtDocCabe13Row(ByVal row As DtDocCabe13Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabe13Row(ByVal Forma_Pago As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Numero_Documento As String, ByVal Mesa As Decimal, ByVal Terminal As Decimal, ByVal Num_Impresiones As Decimal, ByVal Propina As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Total_Documento As Decimal, ByVal Fecha As Date, ByVal Comensales As Decimal) As DtDocCabe13Row
            Dim rowDtDocCabe13Row As DtDocCabe13Row = CType(Me.NewRow,DtDocCabe13Row)
            Dim columnValuesArray() As Object = New Object() {Forma_Pago, Serie, Numero, Numero_Documento, Mesa, Terminal, Num_Impresiones, Propina, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, Total_Documento, Fecha, Comensales}
            rowDtDocCabe13Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabe13Row)
            Return rowDtDocCabe13Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe13DataTable = CType(MyBase.Clone,DtDocCabe13DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe13DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnComensales = MyBase.Columns("Comensales")
        End Sub

        Private Sub InitClass()
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
        End Sub

        Public Function NewDtDocCabe13Row() As DtDocCabe13Row
            Return CType(Me.NewRow,DtDocCabe13Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabe13Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabe13Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabe13RowChanged(Me, New DtDocCabe13RowChangeEvent(CType(e.Row,DtDocCabe13Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe13RowChanging(Me, New DtDocCabe13RowChangeEvent(CType(e.Row,DtDocCabe13Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe13RowDeleted(Me, New DtDocCabe13RowChangeEvent(CType(e.Row,DtDocCabe13Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe13RowDeleting(Me, New DtDocCabe13RowChangeEvent(CType(e.Row,DtDocCabe13Row), e.Action))
        End Sub

        Public Sub RemoveDtDocCabe13Row(ByVal row As DtDocCabe13Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabe13Row
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe13 As DtDocCabe13DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe13 = CType(Me.Table,DtDocCabe13DataTable)
        End Sub

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.NumeroColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.MesaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Num_ImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.PropinaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Base5Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.FechaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe13.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDocCabe13' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe13.ComensalesColumn) = value
            End Set
        End Property

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtDocCabe13.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocCabe13.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtDocCabe13.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocCabe13.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtDocCabe13.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocCabe13.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ImpresionesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Num_ImpresionesColumn)
        End Function

        Public Sub SetNum_ImpresionesNull()
            Me(Me.tableDtDocCabe13.Num_ImpresionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.PropinaColumn)
        End Function

        Public Sub SetPropinaNull()
            Me(Me.tableDtDocCabe13.PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocCabe13.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocCabe13.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocCabe13.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocCabe13.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocCabe13.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocCabe13.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocCabe13.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocCabe13.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocCabe13.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocCabe13.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocCabe13.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocCabe13.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocCabe13.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocCabe13.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtDocCabe13.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtDocCabe13.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocCabe13.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe13.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDocCabe13.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocCabe13RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocCabe13Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocCabe13Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabe13Row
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

    Partial Public Class DtDocCabe14DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabe14Row)

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNum_Impresiones As Global.System.Data.DataColumn

        Private columnPropina As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe14"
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

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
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

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocCabe14Row
            Get
                Return CType(Me.Rows(index),DtDocCabe14Row)
            End Get
        End Property

        Public Event DtDocCabe14RowChanging As DtDocCabe14RowChangeEventHandler

        Public Event DtDocCabe14RowChanged As DtDocCabe14RowChangeEventHandler

        Public Event DtDocCabe14RowDeleting As DtDocCabe14RowChangeEventHandler

        Public Event DtDocCabe14RowDeleted As DtDocCabe14RowChangeEventHandler

        Public Overloads Sub AddDtDocCabe14Row(ByVal row As DtDocCabe14Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabe14Row(ByVal Forma_Pago As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Numero_Documento As String, ByVal Mesa As Decimal, ByVal Terminal As Decimal, ByVal Num_Impresiones As Decimal, ByVal Propina As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Total_Documento As Decimal, ByVal Fecha As Date, ByVal Comensales As Decimal) As DtDocCabe14Row
            Dim rowDtDocCabe14Row As DtDocCabe14Row = CType(Me.NewRow,DtDocCabe14Row)
            Dim columnValuesArray() As Object = New Object() {Forma_Pago, Serie, Numero, Numero_Documento, Mesa, Terminal, Num_Impresiones, Propina, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, Total_Documento, Fecha, Comensales}
            rowDtDocCabe14Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabe14Row)
            Return rowDtDocCabe14Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe14DataTable = CType(MyBase.Clone,DtDocCabe14DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe14DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnComensales = MyBase.Columns("Comensales")
        End Sub

        Private Sub InitClass()
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
        End Sub

        Public Function NewDtDocCabe14Row() As DtDocCabe14Row
            Return CType(Me.NewRow,DtDocCabe14Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabe14Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabe14Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabe14RowChanged(Me, New DtDocCabe14RowChangeEvent(CType(e.Row,DtDocCabe14Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe14RowChanging(Me, New DtDocCabe14RowChangeEvent(CType(e.Row,DtDocCabe14Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe14RowDeleted(Me, New DtDocCabe14RowChangeEvent(CType(e.Row,DtDocCabe14Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe14RowDeleting(Me, New DtDocCabe14RowChangeEvent(CType(e.Row,DtDocCabe14Row), e.Action))
        End Sub

        Public Sub RemoveDtDocCabe14Row(ByVal row As DtDocCabe14Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabe14Row
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe14 As DtDocCabe14DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe14 = CType(Me.Table,DtDocCabe14DataTable)
        End Sub

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.NumeroColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.MesaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Num_ImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.PropinaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Base5Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.FechaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe14.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDocCabe14' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe14.ComensalesColumn) = value
            End Set
        End Property

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtDocCabe14.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocCabe14.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtDocCabe14.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocCabe14.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtDocCabe14.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocCabe14.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ImpresionesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Num_ImpresionesColumn)
        End Function

        Public Sub SetNum_ImpresionesNull()
            Me(Me.tableDtDocCabe14.Num_ImpresionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.PropinaColumn)
        End Function

        Public Sub SetPropinaNull()
            Me(Me.tableDtDocCabe14.PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocCabe14.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocCabe14.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocCabe14.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocCabe14.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocCabe14.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocCabe14.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocCabe14.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocCabe14.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocCabe14.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocCabe14.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocCabe14.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocCabe14.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocCabe14.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocCabe14.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtDocCabe14.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtDocCabe14.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocCabe14.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe14.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDocCabe14.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocCabe14RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocCabe14Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocCabe14Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabe14Row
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

    Partial Public Class DtInformeEspecial53DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtInformeEspecial53Row)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnDiaSemana As Global.System.Data.DataColumn

        Private columnDescTurno As Global.System.Data.DataColumn

        Private columnTotalSinIva As Global.System.Data.DataColumn

        Private columnNumDocumentos As Global.System.Data.DataColumn

        Private columnTotalDocumento As Global.System.Data.DataColumn

        Private columnImporteIva1 As Global.System.Data.DataColumn

        Private columnImporteIva2 As Global.System.Data.DataColumn

        Private columnImporteIva3 As Global.System.Data.DataColumn

        Private columnIva1 As Global.System.Data.DataColumn

        Private columnIva2 As Global.System.Data.DataColumn

        Private columnIva3 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtInformeEspecial53"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property DiaSemanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaSemana
            End Get
        End Property

        Public ReadOnly Property DescTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescTurno
            End Get
        End Property

        Public ReadOnly Property TotalSinIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSinIva
            End Get
        End Property

        Public ReadOnly Property NumDocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDocumentos
            End Get
        End Property

        Public ReadOnly Property TotalDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDocumento
            End Get
        End Property

        Public ReadOnly Property ImporteIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIva1
            End Get
        End Property

        Public ReadOnly Property ImporteIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIva2
            End Get
        End Property

        Public ReadOnly Property ImporteIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteIva3
            End Get
        End Property

        Public ReadOnly Property Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva1
            End Get
        End Property

        Public ReadOnly Property Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva2
            End Get
        End Property

        Public ReadOnly Property Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva3
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtInformeEspecial53Row
            Get
                Return CType(Me.Rows(index),DtInformeEspecial53Row)
            End Get
        End Property

        Public Event DtInformeEspecial53RowChanging As DtInformeEspecial53RowChangeEventHandler

        Public Event DtInformeEspecial53RowChanged As DtInformeEspecial53RowChangeEventHandler

        Public Event DtInformeEspecial53RowDeleting As DtInformeEspecial53RowChangeEventHandler

        Public Event DtInformeEspecial53RowDeleted As DtInformeEspecial53RowChangeEventHandler

        Public Overloads Sub AddDtInformeEspecial53Row(ByVal row As DtInformeEspecial53Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtInformeEspecial53Row(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Turno As Decimal, ByVal DiaSemana As String, ByVal DescTurno As String, ByVal TotalSinIva As Decimal, ByVal NumDocumentos As Decimal, ByVal TotalDocumento As Decimal, ByVal ImporteIva1 As Decimal, ByVal ImporteIva2 As Decimal, ByVal ImporteIva3 As Decimal, ByVal Iva1 As Decimal, ByVal Iva2 As Decimal, ByVal Iva3 As Decimal) As DtInformeEspecial53Row
            Dim rowDtInformeEspecial53Row As DtInformeEspecial53Row = CType(Me.NewRow,DtInformeEspecial53Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Turno, DiaSemana, DescTurno, TotalSinIva, NumDocumentos, TotalDocumento, ImporteIva1, ImporteIva2, ImporteIva3, Iva1, Iva2, Iva3}
            rowDtInformeEspecial53Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtInformeEspecial53Row)
            Return rowDtInformeEspecial53Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtInformeEspecial53DataTable = CType(MyBase.Clone,DtInformeEspecial53DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtInformeEspecial53DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnDiaSemana = MyBase.Columns("DiaSemana")
            Me.columnDescTurno = MyBase.Columns("DescTurno")
            Me.columnTotalSinIva = MyBase.Columns("TotalSinIva")
            Me.columnNumDocumentos = MyBase.Columns("NumDocumentos")
            Me.columnTotalDocumento = MyBase.Columns("TotalDocumento")
            Me.columnImporteIva1 = MyBase.Columns("ImporteIva1")
            Me.columnImporteIva2 = MyBase.Columns("ImporteIva2")
            Me.columnImporteIva3 = MyBase.Columns("ImporteIva3")
            Me.columnIva1 = MyBase.Columns("Iva1")
            Me.columnIva2 = MyBase.Columns("Iva2")
            Me.columnIva3 = MyBase.Columns("Iva3")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnDiaSemana = New Global.System.Data.DataColumn("DiaSemana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaSemana)
            Me.columnDescTurno = New Global.System.Data.DataColumn("DescTurno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescTurno)
            Me.columnTotalSinIva = New Global.System.Data.DataColumn("TotalSinIva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSinIva)
            Me.columnNumDocumentos = New Global.System.Data.DataColumn("NumDocumentos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDocumentos)
            Me.columnTotalDocumento = New Global.System.Data.DataColumn("TotalDocumento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDocumento)
            Me.columnImporteIva1 = New Global.System.Data.DataColumn("ImporteIva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIva1)
            Me.columnImporteIva2 = New Global.System.Data.DataColumn("ImporteIva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIva2)
            Me.columnImporteIva3 = New Global.System.Data.DataColumn("ImporteIva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteIva3)
            Me.columnIva1 = New Global.System.Data.DataColumn("Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva1)
            Me.columnIva2 = New Global.System.Data.DataColumn("Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva2)
            Me.columnIva3 = New Global.System.Data.DataColumn("Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva3)
        End Sub

        Public Function NewDtInformeEspecial53Row() As DtInformeEspecial53Row
            Return CType(Me.NewRow,DtInformeEspecial53Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtInformeEspecial53Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtInformeEspecial53Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtInformeEspecial53RowChanged(Me, New DtInformeEspecial53RowChangeEvent(CType(e.Row,DtInformeEspecial53Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtInformeEspecial53RowChanging(Me, New DtInformeEspecial53RowChangeEvent(CType(e.Row,DtInformeEspecial53Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtInformeEspecial53RowDeleted(Me, New DtInformeEspecial53RowChangeEvent(CType(e.Row,DtInformeEspecial53Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtInformeEspecial53RowDeleting(Me, New DtInformeEspecial53RowChangeEvent(CType(e.Row,DtInformeEspecial53Row), e.Action))
        End Sub

        Public Sub RemoveDtInformeEspecial53Row(ByVal row As DtInformeEspecial53Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtInformeEspecial53Row
        Inherits Global.System.Data.DataRow

        Private tableDtInformeEspecial53 As DtInformeEspecial53DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtInformeEspecial53 = CType(Me.Table,DtInformeEspecial53DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.FechaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.TurnoColumn) = value
            End Set
        End Property

        Public Property DiaSemana() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.DiaSemanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiaSemana' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.DiaSemanaColumn) = value
            End Set
        End Property

        Public Property DescTurno() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.DescTurnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescTurno' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.DescTurnoColumn) = value
            End Set
        End Property

        Public Property TotalSinIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.TotalSinIvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSinIva' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.TotalSinIvaColumn) = value
            End Set
        End Property

        Public Property NumDocumentos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.NumDocumentosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDocumentos' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.NumDocumentosColumn) = value
            End Set
        End Property

        Public Property TotalDocumento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.TotalDocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalDocumento' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.TotalDocumentoColumn) = value
            End Set
        End Property

        Public Property ImporteIva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.ImporteIva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteIva1' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.ImporteIva1Column) = value
            End Set
        End Property

        Public Property ImporteIva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.ImporteIva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteIva2' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.ImporteIva2Column) = value
            End Set
        End Property

        Public Property ImporteIva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.ImporteIva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteIva3' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.ImporteIva3Column) = value
            End Set
        End Property

        Public Property Iva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.Iva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva1' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.Iva1Column) = value
            End Set
        End Property

        Public Property Iva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.Iva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva2' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.Iva2Column) = value
            End Set
        End Property

        Public Property Iva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtInformeEspecial53.Iva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva3' in table 'DtInformeEspecial53' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtInformeEspecial53.Iva3Column) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtInformeEspecial53.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtInformeEspecial53.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTurnoNull() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.TurnoColumn)
        End Function

        Public Sub SetTurnoNull()
            Me(Me.tableDtInformeEspecial53.TurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiaSemanaNull() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.DiaSemanaColumn)
        End Function

        Public Sub SetDiaSemanaNull()
            Me(Me.tableDtInformeEspecial53.DiaSemanaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescTurnoNull() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.DescTurnoColumn)
        End Function

        Public Sub SetDescTurnoNull()
            Me(Me.tableDtInformeEspecial53.DescTurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalSinIvaNull() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.TotalSinIvaColumn)
        End Function

        Public Sub SetTotalSinIvaNull()
            Me(Me.tableDtInformeEspecial53.TotalSinIvaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumDocumentosNull() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.NumDocumentosColumn)
        End Function

        Public Sub SetNumDocumentosNull()
            Me(Me.tableDtInformeEspecial53.NumDocumentosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.TotalDocumentoColumn)
        End Function

        Public Sub SetTotalDocumentoNull()
            Me(Me.tableDtInformeEspecial53.TotalDocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteIva1Null() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.ImporteIva1Column)
        End Function

        Public Sub SetImporteIva1Null()
            Me(Me.tableDtInformeEspecial53.ImporteIva1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteIva2Null() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.ImporteIva2Column)
        End Function

        Public Sub SetImporteIva2Null()
            Me(Me.tableDtInformeEspecial53.ImporteIva2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteIva3Null() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.ImporteIva3Column)
        End Function

        Public Sub SetImporteIva3Null()
            Me(Me.tableDtInformeEspecial53.ImporteIva3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIva1Null() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.Iva1Column)
        End Function

        Public Sub SetIva1Null()
            Me(Me.tableDtInformeEspecial53.Iva1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIva2Null() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.Iva2Column)
        End Function

        Public Sub SetIva2Null()
            Me(Me.tableDtInformeEspecial53.Iva2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIva3Null() As Boolean
            Return Me.IsNull(Me.tableDtInformeEspecial53.Iva3Column)
        End Function

        Public Sub SetIva3Null()
            Me(Me.tableDtInformeEspecial53.Iva3Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtInformeEspecial53RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtInformeEspecial53Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtInformeEspecial53Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtInformeEspecial53Row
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
