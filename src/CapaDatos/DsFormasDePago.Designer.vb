Option Strict Off
Option Explicit On

' Typed DataSet DsFormasDePago: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsFormasDePago
    Inherits Global.System.Data.DataSet

    Private tableFormasDePago As FormasDePagoDataTable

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
    Public ReadOnly Property FormasDePago() As FormasDePagoDataTable
        Get
            Return Me.tableFormasDePago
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
        Dim cln As DsFormasDePago = CType(MyBase.Clone,DsFormasDePago)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFormasDePago = CType(MyBase.Tables("FormasDePago"),FormasDePagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormasDePago) Is Nothing) Then
                Me.tableFormasDePago.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsFormasDePago"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFormasDePago.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFormasDePago = New FormasDePagoDataTable()
        MyBase.Tables.Add(Me.tableFormasDePago)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub FormasDePagoRowChangeEventHandler(ByVal sender As Object, ByVal e As FormasDePagoRowChangeEvent)

    Partial Public Class FormasDePagoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FormasDePagoRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnNum_Vencimientos As Global.System.Data.DataColumn

        Private columnDias_Hasta_Primer_Vencimiento As Global.System.Data.DataColumn

        Private columnDias_Entre_Vencimientos As Global.System.Data.DataColumn

        Private columnDto_Pronto_Pago As Global.System.Data.DataColumn

        Private columnFinanciacion As Global.System.Data.DataColumn

        Private columnDias_Naturales As Global.System.Data.DataColumn

        Private columnRecibo_Bancario As Global.System.Data.DataColumn

        Private columnSumar_Importe_Aviso_Caja As Global.System.Data.DataColumn

        Private columnTipo_FP As Global.System.Data.DataColumn

        Private columnFormaPago_Destino As Global.System.Data.DataColumn

        Private columnActivar_Cajon_Portamonedas As Global.System.Data.DataColumn

        Private columnPagos_No_Acumulables As Global.System.Data.DataColumn

        Private columnEmitirVencimientos_SinRecibos As Global.System.Data.DataColumn

        Private columnTipo_Pasarela As Global.System.Data.DataColumn

        Private columnFP_SinCambio As Global.System.Data.DataColumn

        Private columnActivar_Divisa_Gibraltar As Global.System.Data.DataColumn

        Private columnUnaLibra_x_Euros_Gibraltar As Global.System.Data.DataColumn

        Private columnTipo_Pasarela_Web As Global.System.Data.DataColumn

        Private columnNoAbrirCajon As Global.System.Data.DataColumn

        Private columnTransferencia_Bancaria As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "FormasDePago"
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

        Public ReadOnly Property Num_VencimientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Vencimientos
            End Get
        End Property

        Public ReadOnly Property Dias_Hasta_Primer_VencimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Hasta_Primer_Vencimiento
            End Get
        End Property

        Public ReadOnly Property Dias_Entre_VencimientosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Entre_Vencimientos
            End Get
        End Property

        Public ReadOnly Property Dto_Pronto_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Pronto_Pago
            End Get
        End Property

        Public ReadOnly Property FinanciacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinanciacion
            End Get
        End Property

        Public ReadOnly Property Dias_NaturalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Naturales
            End Get
        End Property

        Public ReadOnly Property Recibo_BancarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibo_Bancario
            End Get
        End Property

        Public ReadOnly Property Sumar_Importe_Aviso_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumar_Importe_Aviso_Caja
            End Get
        End Property

        Public ReadOnly Property Tipo_FPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_FP
            End Get
        End Property

        Public ReadOnly Property FormaPago_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago_Destino
            End Get
        End Property

        Public ReadOnly Property Activar_Cajon_PortamonedasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Cajon_Portamonedas
            End Get
        End Property

        Public ReadOnly Property Pagos_No_AcumulablesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagos_No_Acumulables
            End Get
        End Property

        Public ReadOnly Property EmitirVencimientos_SinRecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitirVencimientos_SinRecibos
            End Get
        End Property

        Public ReadOnly Property Tipo_PasarelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Pasarela
            End Get
        End Property

        Public ReadOnly Property FP_SinCambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFP_SinCambio
            End Get
        End Property

        Public ReadOnly Property Activar_Divisa_GibraltarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Divisa_Gibraltar
            End Get
        End Property

        Public ReadOnly Property UnaLibra_x_Euros_GibraltarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnaLibra_x_Euros_Gibraltar
            End Get
        End Property

        Public ReadOnly Property Tipo_Pasarela_WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Pasarela_Web
            End Get
        End Property

        Public ReadOnly Property NoAbrirCajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoAbrirCajon
            End Get
        End Property

        Public ReadOnly Property Transferencia_BancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferencia_Bancaria
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As FormasDePagoRow
            Get
                Return CType(Me.Rows(index),FormasDePagoRow)
            End Get
        End Property

        Public Event FormasDePagoRowChanging As FormasDePagoRowChangeEventHandler

        Public Event FormasDePagoRowChanged As FormasDePagoRowChangeEventHandler

        Public Event FormasDePagoRowDeleting As FormasDePagoRowChangeEventHandler

        Public Event FormasDePagoRowDeleted As FormasDePagoRowChangeEventHandler

        Public Overloads Sub AddFormasDePagoRow(ByVal row As FormasDePagoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFormasDePagoRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Num_Vencimientos As Decimal, ByVal Dias_Hasta_Primer_Vencimiento As Decimal, ByVal Dias_Entre_Vencimientos As Decimal, ByVal Dto_Pronto_Pago As Decimal, ByVal Financiacion As Decimal, ByVal Dias_Naturales As Boolean, ByVal Recibo_Bancario As Boolean, ByVal Sumar_Importe_Aviso_Caja As Boolean, ByVal Tipo_FP As Decimal, ByVal FormaPago_Destino As Decimal, ByVal Activar_Cajon_Portamonedas As Boolean, ByVal Pagos_No_Acumulables As Boolean, ByVal EmitirVencimientos_SinRecibos As Boolean, ByVal Tipo_Pasarela As Decimal, ByVal FP_SinCambio As Boolean, ByVal Activar_Divisa_Gibraltar As Boolean, ByVal UnaLibra_x_Euros_Gibraltar As Decimal, ByVal Tipo_Pasarela_Web As Decimal, ByVal NoAbrirCajon As Boolean, ByVal Transferencia_Bancaria As Boolean) As FormasDePagoRow
            Dim rowFormasDePagoRow As FormasDePagoRow = CType(Me.NewRow,FormasDePagoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Num_Vencimientos, Dias_Hasta_Primer_Vencimiento, Dias_Entre_Vencimientos, Dto_Pronto_Pago, Financiacion, Dias_Naturales, Recibo_Bancario, Sumar_Importe_Aviso_Caja, Tipo_FP, FormaPago_Destino, Activar_Cajon_Portamonedas, Pagos_No_Acumulables, EmitirVencimientos_SinRecibos, Tipo_Pasarela, FP_SinCambio, Activar_Divisa_Gibraltar, UnaLibra_x_Euros_Gibraltar, Tipo_Pasarela_Web, NoAbrirCajon, Transferencia_Bancaria}
            rowFormasDePagoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFormasDePagoRow)
            Return rowFormasDePagoRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As FormasDePagoRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),FormasDePagoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FormasDePagoDataTable = CType(MyBase.Clone,FormasDePagoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FormasDePagoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNum_Vencimientos = MyBase.Columns("Num_Vencimientos")
            Me.columnDias_Hasta_Primer_Vencimiento = MyBase.Columns("Dias_Hasta_Primer_Vencimiento")
            Me.columnDias_Entre_Vencimientos = MyBase.Columns("Dias_Entre_Vencimientos")
            Me.columnDto_Pronto_Pago = MyBase.Columns("Dto_Pronto_Pago")
            Me.columnFinanciacion = MyBase.Columns("Financiacion")
            Me.columnDias_Naturales = MyBase.Columns("Dias_Naturales")
            Me.columnRecibo_Bancario = MyBase.Columns("Recibo_Bancario")
            Me.columnSumar_Importe_Aviso_Caja = MyBase.Columns("Sumar_Importe_Aviso_Caja")
            Me.columnTipo_FP = MyBase.Columns("Tipo_FP")
            Me.columnFormaPago_Destino = MyBase.Columns("FormaPago_Destino")
            Me.columnActivar_Cajon_Portamonedas = MyBase.Columns("Activar_Cajon_Portamonedas")
            Me.columnPagos_No_Acumulables = MyBase.Columns("Pagos_No_Acumulables")
            Me.columnEmitirVencimientos_SinRecibos = MyBase.Columns("EmitirVencimientos_SinRecibos")
            Me.columnTipo_Pasarela = MyBase.Columns("Tipo_Pasarela")
            Me.columnFP_SinCambio = MyBase.Columns("FP_SinCambio")
            Me.columnActivar_Divisa_Gibraltar = MyBase.Columns("Activar_Divisa_Gibraltar")
            Me.columnUnaLibra_x_Euros_Gibraltar = MyBase.Columns("UnaLibra_x_Euros_Gibraltar")
            Me.columnTipo_Pasarela_Web = MyBase.Columns("Tipo_Pasarela_Web")
            Me.columnNoAbrirCajon = MyBase.Columns("NoAbrirCajon")
            Me.columnTransferencia_Bancaria = MyBase.Columns("Transferencia_Bancaria")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNum_Vencimientos = New Global.System.Data.DataColumn("Num_Vencimientos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Vencimientos)
            Me.columnDias_Hasta_Primer_Vencimiento = New Global.System.Data.DataColumn("Dias_Hasta_Primer_Vencimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Hasta_Primer_Vencimiento)
            Me.columnDias_Entre_Vencimientos = New Global.System.Data.DataColumn("Dias_Entre_Vencimientos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Entre_Vencimientos)
            Me.columnDto_Pronto_Pago = New Global.System.Data.DataColumn("Dto_Pronto_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto_Pronto_Pago)
            Me.columnFinanciacion = New Global.System.Data.DataColumn("Financiacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinanciacion)
            Me.columnDias_Naturales = New Global.System.Data.DataColumn("Dias_Naturales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias_Naturales)
            Me.columnRecibo_Bancario = New Global.System.Data.DataColumn("Recibo_Bancario", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibo_Bancario)
            Me.columnSumar_Importe_Aviso_Caja = New Global.System.Data.DataColumn("Sumar_Importe_Aviso_Caja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumar_Importe_Aviso_Caja)
            Me.columnTipo_FP = New Global.System.Data.DataColumn("Tipo_FP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_FP)
            Me.columnFormaPago_Destino = New Global.System.Data.DataColumn("FormaPago_Destino", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago_Destino)
            Me.columnActivar_Cajon_Portamonedas = New Global.System.Data.DataColumn("Activar_Cajon_Portamonedas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Cajon_Portamonedas)
            Me.columnPagos_No_Acumulables = New Global.System.Data.DataColumn("Pagos_No_Acumulables", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagos_No_Acumulables)
            Me.columnEmitirVencimientos_SinRecibos = New Global.System.Data.DataColumn("EmitirVencimientos_SinRecibos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitirVencimientos_SinRecibos)
            Me.columnTipo_Pasarela = New Global.System.Data.DataColumn("Tipo_Pasarela", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Pasarela)
            Me.columnFP_SinCambio = New Global.System.Data.DataColumn("FP_SinCambio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFP_SinCambio)
            Me.columnActivar_Divisa_Gibraltar = New Global.System.Data.DataColumn("Activar_Divisa_Gibraltar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Divisa_Gibraltar)
            Me.columnUnaLibra_x_Euros_Gibraltar = New Global.System.Data.DataColumn("UnaLibra_x_Euros_Gibraltar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnaLibra_x_Euros_Gibraltar)
            Me.columnTipo_Pasarela_Web = New Global.System.Data.DataColumn("Tipo_Pasarela_Web", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Pasarela_Web)
            Me.columnNoAbrirCajon = New Global.System.Data.DataColumn("NoAbrirCajon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoAbrirCajon)
            Me.columnTransferencia_Bancaria = New Global.System.Data.DataColumn("Transferencia_Bancaria", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferencia_Bancaria)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewFormasDePagoRow() As FormasDePagoRow
            Return CType(Me.NewRow,FormasDePagoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FormasDePagoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FormasDePagoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FormasDePagoRowChanged(Me, New FormasDePagoRowChangeEvent(CType(e.Row,FormasDePagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FormasDePagoRowChanging(Me, New FormasDePagoRowChangeEvent(CType(e.Row,FormasDePagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FormasDePagoRowDeleted(Me, New FormasDePagoRowChangeEvent(CType(e.Row,FormasDePagoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FormasDePagoRowDeleting(Me, New FormasDePagoRowChangeEvent(CType(e.Row,FormasDePagoRow), e.Action))
        End Sub

        Public Sub RemoveFormasDePagoRow(ByVal row As FormasDePagoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FormasDePagoRow
        Inherits Global.System.Data.DataRow

        Private tableFormasDePago As FormasDePagoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFormasDePago = CType(Me.Table,FormasDePagoDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.DescripcionColumn) = value
            End Set
        End Property

        Public Property Num_Vencimientos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Num_VencimientosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Vencimientos' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Num_VencimientosColumn) = value
            End Set
        End Property

        Public Property Dias_Hasta_Primer_Vencimiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Dias_Hasta_Primer_VencimientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Hasta_Primer_Vencimiento' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Dias_Hasta_Primer_VencimientoColumn) = value
            End Set
        End Property

        Public Property Dias_Entre_Vencimientos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Dias_Entre_VencimientosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Entre_Vencimientos' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Dias_Entre_VencimientosColumn) = value
            End Set
        End Property

        Public Property Dto_Pronto_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Dto_Pronto_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto_Pronto_Pago' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Dto_Pronto_PagoColumn) = value
            End Set
        End Property

        Public Property Financiacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.FinanciacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Financiacion' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.FinanciacionColumn) = value
            End Set
        End Property

        Public Property Recibo_Bancario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Recibo_BancarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibo_Bancario' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Recibo_BancarioColumn) = value
            End Set
        End Property

        Public Property Sumar_Importe_Aviso_Caja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Sumar_Importe_Aviso_CajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sumar_Importe_Aviso_Caja' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Sumar_Importe_Aviso_CajaColumn) = value
            End Set
        End Property

        Public Property Tipo_FP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Tipo_FPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_FP' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Tipo_FPColumn) = value
            End Set
        End Property

        Public Property FormaPago_Destino() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.FormaPago_DestinoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago_Destino' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.FormaPago_DestinoColumn) = value
            End Set
        End Property

        Public Property Pagos_No_Acumulables() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Pagos_No_AcumulablesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pagos_No_Acumulables' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Pagos_No_AcumulablesColumn) = value
            End Set
        End Property

        Public Property EmitirVencimientos_SinRecibos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.EmitirVencimientos_SinRecibosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmitirVencimientos_SinRecibos' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.EmitirVencimientos_SinRecibosColumn) = value
            End Set
        End Property

        Public Property Tipo_Pasarela() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Tipo_PasarelaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Pasarela' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Tipo_PasarelaColumn) = value
            End Set
        End Property

        Public Property FP_SinCambio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.FP_SinCambioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FP_SinCambio' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.FP_SinCambioColumn) = value
            End Set
        End Property

        Public Property Activar_Divisa_Gibraltar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Activar_Divisa_GibraltarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Divisa_Gibraltar' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Activar_Divisa_GibraltarColumn) = value
            End Set
        End Property

        Public Property UnaLibra_x_Euros_Gibraltar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.UnaLibra_x_Euros_GibraltarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnaLibra_x_Euros_Gibraltar' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.UnaLibra_x_Euros_GibraltarColumn) = value
            End Set
        End Property

        Public Property Tipo_Pasarela_Web() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Tipo_Pasarela_WebColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Pasarela_Web' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Tipo_Pasarela_WebColumn) = value
            End Set
        End Property

        Public Property NoAbrirCajon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.NoAbrirCajonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoAbrirCajon' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.NoAbrirCajonColumn) = value
            End Set
        End Property

        Public Property Transferencia_Bancaria() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFormasDePago.Transferencia_BancariaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transferencia_Bancaria' in table 'FormasDePago' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormasDePago.Transferencia_BancariaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableFormasDePago.DescripcionColumn)
        End Function
    End Class

    Public Class FormasDePagoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As FormasDePagoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As FormasDePagoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As FormasDePagoRow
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
