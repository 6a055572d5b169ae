Option Strict Off
Option Explicit On

' Typed DataSet DsParametrosCompraVenta: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsParametrosCompraVenta
    Inherits Global.System.Data.DataSet

    Private tableParametrosCompraVenta As ParametrosCompraVentaDataTable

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
    Public ReadOnly Property ParametrosCompraVenta() As ParametrosCompraVentaDataTable
        Get
            Return Me.tableParametrosCompraVenta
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
        Dim cln As DsParametrosCompraVenta = CType(MyBase.Clone,DsParametrosCompraVenta)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableParametrosCompraVenta = CType(MyBase.Tables("ParametrosCompraVenta"),ParametrosCompraVentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametrosCompraVenta) Is Nothing) Then
                Me.tableParametrosCompraVenta.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsParametrosCompraVenta"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsParametrosCompraVenta.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableParametrosCompraVenta = New ParametrosCompraVentaDataTable()
        MyBase.Tables.Add(Me.tableParametrosCompraVenta)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ParametrosCompraVentaRowChangeEventHandler(ByVal sender As Object, ByVal e As ParametrosCompraVentaRowChangeEvent)

    Partial Public Class ParametrosCompraVentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParametrosCompraVentaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnContadorCompras As Global.System.Data.DataColumn

        Private columnSerieCompras As Global.System.Data.DataColumn

        Private columnCodProveedor As Global.System.Data.DataColumn

        Private columnCodAlbaProv As Global.System.Data.DataColumn

        Private columnTipoAlba As Global.System.Data.DataColumn

        Private columnIVA_Exento As Global.System.Data.DataColumn

        Private columnContadorVentas As Global.System.Data.DataColumn

        Private columnSerieVentas As Global.System.Data.DataColumn

        Private columnCodCliente As Global.System.Data.DataColumn

        Private columnCodRepresentante As Global.System.Data.DataColumn

        Private columnAlmacenDefecto As Global.System.Data.DataColumn

        Private columnAceptarCreditoSuperado As Global.System.Data.DataColumn

        Private columnFormaDePago As Global.System.Data.DataColumn

        Private columnTarifaVenta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ParametrosCompraVenta"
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

        Public ReadOnly Property ContadorComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContadorCompras
            End Get
        End Property

        Public ReadOnly Property SerieComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieCompras
            End Get
        End Property

        Public ReadOnly Property CodProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProveedor
            End Get
        End Property

        Public ReadOnly Property CodAlbaProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodAlbaProv
            End Get
        End Property

        Public ReadOnly Property TipoAlbaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAlba
            End Get
        End Property

        Public ReadOnly Property IVA_ExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Exento
            End Get
        End Property

        Public ReadOnly Property ContadorVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContadorVentas
            End Get
        End Property

        Public ReadOnly Property SerieVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieVentas
            End Get
        End Property

        Public ReadOnly Property CodClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliente
            End Get
        End Property

        Public ReadOnly Property CodRepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodRepresentante
            End Get
        End Property

        Public ReadOnly Property AlmacenDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacenDefecto
            End Get
        End Property

        Public ReadOnly Property AceptarCreditoSuperadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAceptarCreditoSuperado
            End Get
        End Property

        Public ReadOnly Property FormaDePagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaDePago
            End Get
        End Property

        Public ReadOnly Property TarifaVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifaVenta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ParametrosCompraVentaRow
            Get
                Return CType(Me.Rows(index),ParametrosCompraVentaRow)
            End Get
        End Property

        Public Event ParametrosCompraVentaRowChanging As ParametrosCompraVentaRowChangeEventHandler

        Public Event ParametrosCompraVentaRowChanged As ParametrosCompraVentaRowChangeEventHandler

        Public Event ParametrosCompraVentaRowDeleting As ParametrosCompraVentaRowChangeEventHandler

        Public Event ParametrosCompraVentaRowDeleted As ParametrosCompraVentaRowChangeEventHandler

        Public Overloads Sub AddParametrosCompraVentaRow(ByVal row As ParametrosCompraVentaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddParametrosCompraVentaRow(ByVal Codigo As Decimal, ByVal ContadorCompras As Decimal, ByVal SerieCompras As String, ByVal CodProveedor As Decimal, ByVal CodAlbaProv As String, ByVal TipoAlba As Decimal, ByVal IVA_Exento As Boolean, ByVal ContadorVentas As Decimal, ByVal SerieVentas As String, ByVal CodCliente As Decimal, ByVal CodRepresentante As Decimal, ByVal AlmacenDefecto As Decimal, ByVal AceptarCreditoSuperado As Boolean, ByVal FormaDePago As Decimal, ByVal TarifaVenta As Decimal) As ParametrosCompraVentaRow
            Dim rowParametrosCompraVentaRow As ParametrosCompraVentaRow = CType(Me.NewRow,ParametrosCompraVentaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, ContadorCompras, SerieCompras, CodProveedor, CodAlbaProv, TipoAlba, IVA_Exento, ContadorVentas, SerieVentas, CodCliente, CodRepresentante, AlmacenDefecto, AceptarCreditoSuperado, FormaDePago, TarifaVenta}
            rowParametrosCompraVentaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParametrosCompraVentaRow)
            Return rowParametrosCompraVentaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ParametrosCompraVentaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ParametrosCompraVentaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParametrosCompraVentaDataTable = CType(MyBase.Clone,ParametrosCompraVentaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParametrosCompraVentaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnContadorCompras = MyBase.Columns("ContadorCompras")
            Me.columnSerieCompras = MyBase.Columns("SerieCompras")
            Me.columnCodProveedor = MyBase.Columns("CodProveedor")
            Me.columnCodAlbaProv = MyBase.Columns("CodAlbaProv")
            Me.columnTipoAlba = MyBase.Columns("TipoAlba")
            Me.columnIVA_Exento = MyBase.Columns("IVA_Exento")
            Me.columnContadorVentas = MyBase.Columns("ContadorVentas")
            Me.columnSerieVentas = MyBase.Columns("SerieVentas")
            Me.columnCodCliente = MyBase.Columns("CodCliente")
            Me.columnCodRepresentante = MyBase.Columns("CodRepresentante")
            Me.columnAlmacenDefecto = MyBase.Columns("AlmacenDefecto")
            Me.columnAceptarCreditoSuperado = MyBase.Columns("AceptarCreditoSuperado")
            Me.columnFormaDePago = MyBase.Columns("FormaDePago")
            Me.columnTarifaVenta = MyBase.Columns("TarifaVenta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnContadorCompras = New Global.System.Data.DataColumn("ContadorCompras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContadorCompras)
            Me.columnSerieCompras = New Global.System.Data.DataColumn("SerieCompras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieCompras)
            Me.columnCodProveedor = New Global.System.Data.DataColumn("CodProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProveedor)
            Me.columnCodAlbaProv = New Global.System.Data.DataColumn("CodAlbaProv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAlbaProv)
            Me.columnTipoAlba = New Global.System.Data.DataColumn("TipoAlba", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAlba)
            Me.columnIVA_Exento = New Global.System.Data.DataColumn("IVA_Exento", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Exento)
            Me.columnContadorVentas = New Global.System.Data.DataColumn("ContadorVentas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContadorVentas)
            Me.columnSerieVentas = New Global.System.Data.DataColumn("SerieVentas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieVentas)
            Me.columnCodCliente = New Global.System.Data.DataColumn("CodCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliente)
            Me.columnCodRepresentante = New Global.System.Data.DataColumn("CodRepresentante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodRepresentante)
            Me.columnAlmacenDefecto = New Global.System.Data.DataColumn("AlmacenDefecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacenDefecto)
            Me.columnAceptarCreditoSuperado = New Global.System.Data.DataColumn("AceptarCreditoSuperado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAceptarCreditoSuperado)
            Me.columnFormaDePago = New Global.System.Data.DataColumn("FormaDePago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaDePago)
            Me.columnTarifaVenta = New Global.System.Data.DataColumn("TarifaVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarifaVenta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewParametrosCompraVentaRow() As ParametrosCompraVentaRow
            Return CType(Me.NewRow,ParametrosCompraVentaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParametrosCompraVentaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParametrosCompraVentaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ParametrosCompraVentaRowChanged(Me, New ParametrosCompraVentaRowChangeEvent(CType(e.Row,ParametrosCompraVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ParametrosCompraVentaRowChanging(Me, New ParametrosCompraVentaRowChangeEvent(CType(e.Row,ParametrosCompraVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ParametrosCompraVentaRowDeleted(Me, New ParametrosCompraVentaRowChangeEvent(CType(e.Row,ParametrosCompraVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ParametrosCompraVentaRowDeleting(Me, New ParametrosCompraVentaRowChangeEvent(CType(e.Row,ParametrosCompraVentaRow), e.Action))
        End Sub

        Public Sub RemoveParametrosCompraVentaRow(ByVal row As ParametrosCompraVentaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ParametrosCompraVentaRow
        Inherits Global.System.Data.DataRow

        Private tableParametrosCompraVenta As ParametrosCompraVentaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParametrosCompraVenta = CType(Me.Table,ParametrosCompraVentaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.CodigoColumn) = value
            End Set
        End Property

        Public Property ContadorCompras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.ContadorComprasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContadorCompras' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.ContadorComprasColumn) = value
            End Set
        End Property

        Public Property SerieCompras() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.SerieComprasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieCompras' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.SerieComprasColumn) = value
            End Set
        End Property

        Public Property CodProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.CodProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProveedor' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.CodProveedorColumn) = value
            End Set
        End Property

        Public Property CodAlbaProv() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.CodAlbaProvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAlbaProv' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.CodAlbaProvColumn) = value
            End Set
        End Property

        Public Property TipoAlba() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.TipoAlbaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoAlba' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.TipoAlbaColumn) = value
            End Set
        End Property

        Public Property IVA_Exento() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.IVA_ExentoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Exento' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.IVA_ExentoColumn) = value
            End Set
        End Property

        Public Property ContadorVentas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.ContadorVentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContadorVentas' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.ContadorVentasColumn) = value
            End Set
        End Property

        Public Property SerieVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.SerieVentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieVentas' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.SerieVentasColumn) = value
            End Set
        End Property

        Public Property CodCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.CodClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCliente' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.CodClienteColumn) = value
            End Set
        End Property

        Public Property CodRepresentante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.CodRepresentanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodRepresentante' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.CodRepresentanteColumn) = value
            End Set
        End Property

        Public Property AlmacenDefecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.AlmacenDefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmacenDefecto' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.AlmacenDefectoColumn) = value
            End Set
        End Property

        Public Property AceptarCreditoSuperado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.AceptarCreditoSuperadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AceptarCreditoSuperado' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.AceptarCreditoSuperadoColumn) = value
            End Set
        End Property

        Public Property FormaDePago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.FormaDePagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaDePago' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.FormaDePagoColumn) = value
            End Set
        End Property

        Public Property TarifaVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParametrosCompraVenta.TarifaVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarifaVenta' in table 'ParametrosCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParametrosCompraVenta.TarifaVentaColumn) = value
            End Set
        End Property
    End Class

    Public Class ParametrosCompraVentaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ParametrosCompraVentaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ParametrosCompraVentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ParametrosCompraVentaRow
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
