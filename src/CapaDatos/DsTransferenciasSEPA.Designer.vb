Option Strict Off
Option Explicit On

' Typed DataSet DsTransferenciasSEPA: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsTransferenciasSEPA
    Inherits Global.System.Data.DataSet

    Private tableTransferencias_Cabecera_SEPA As Transferencias_Cabecera_SEPADataTable

    Private tableTransferencias_Lineas_SEPA As Transferencias_Lineas_SEPADataTable

    Private tableVistaLineasTransferencias As VistaLineasTransferenciasDataTable

    Private relationFK_Transferencias_Lineas_SEPA_Transferencias_Cabecera_SEPA As Global.System.Data.DataRelation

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
    Public ReadOnly Property Transferencias_Cabecera_SEPA() As Transferencias_Cabecera_SEPADataTable
        Get
            Return Me.tableTransferencias_Cabecera_SEPA
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Transferencias_Lineas_SEPA() As Transferencias_Lineas_SEPADataTable
        Get
            Return Me.tableTransferencias_Lineas_SEPA
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaLineasTransferencias() As VistaLineasTransferenciasDataTable
        Get
            Return Me.tableVistaLineasTransferencias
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
        Dim cln As DsTransferenciasSEPA = CType(MyBase.Clone,DsTransferenciasSEPA)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTransferencias_Cabecera_SEPA = CType(MyBase.Tables("Transferencias_Cabecera_SEPA"),Transferencias_Cabecera_SEPADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransferencias_Cabecera_SEPA) Is Nothing) Then
                Me.tableTransferencias_Cabecera_SEPA.InitVars
            End If
        End If
        Me.tableTransferencias_Lineas_SEPA = CType(MyBase.Tables("Transferencias_Lineas_SEPA"),Transferencias_Lineas_SEPADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTransferencias_Lineas_SEPA) Is Nothing) Then
                Me.tableTransferencias_Lineas_SEPA.InitVars
            End If
        End If
        Me.relationFK_Transferencias_Lineas_SEPA_Transferencias_Cabecera_SEPA = Me.Relations("FK_Transferencias_Lineas_SEPA_Transferencias_Cabecera_SEPA")
        Me.tableVistaLineasTransferencias = CType(MyBase.Tables("VistaLineasTransferencias"),VistaLineasTransferenciasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaLineasTransferencias) Is Nothing) Then
                Me.tableVistaLineasTransferencias.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTransferenciasSEPA"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTransferenciasSEPA.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTransferencias_Cabecera_SEPA = New Transferencias_Cabecera_SEPADataTable()
        MyBase.Tables.Add(Me.tableTransferencias_Cabecera_SEPA)
        Me.tableTransferencias_Lineas_SEPA = New Transferencias_Lineas_SEPADataTable()
        MyBase.Tables.Add(Me.tableTransferencias_Lineas_SEPA)
        Me.tableVistaLineasTransferencias = New VistaLineasTransferenciasDataTable()
        MyBase.Tables.Add(Me.tableVistaLineasTransferencias)
        Me.relationFK_Transferencias_Lineas_SEPA_Transferencias_Cabecera_SEPA = New Global.System.Data.DataRelation("FK_Transferencias_Lineas_SEPA_Transferencias_Cabecera_SEPA", New Global.System.Data.DataColumn() {Me.tableTransferencias_Cabecera_SEPA.Num_TransferenciaColumn}, New Global.System.Data.DataColumn() {Me.tableTransferencias_Lineas_SEPA.Num_TransferenciaColumn}, false)
        Me.Relations.Add(Me.relationFK_Transferencias_Lineas_SEPA_Transferencias_Cabecera_SEPA)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Transferencias_Cabecera_SEPARowChangeEventHandler(ByVal sender As Object, ByVal e As Transferencias_Cabecera_SEPARowChangeEvent)

    Public Delegate Sub Transferencias_Lineas_SEPARowChangeEventHandler(ByVal sender As Object, ByVal e As Transferencias_Lineas_SEPARowChangeEvent)

    Partial Public Class Transferencias_Cabecera_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of Transferencias_Cabecera_SEPARow)

        Private columnNum_Transferencia As Global.System.Data.DataColumn

        Private columnMedio_Pago As Global.System.Data.DataColumn

        Private columnDesc_Medio_Pago As Global.System.Data.DataColumn

        Private columnFecha_Y_Hora_Confeccion As Global.System.Data.DataColumn

        Private columnFecha_Ejecucion As Global.System.Data.DataColumn

        Private columnNombre_Fichero As Global.System.Data.DataColumn

        Private columnTransferencia_Emitida As Global.System.Data.DataColumn

        Private columnFecha_Y_Hora_Emision As Global.System.Data.DataColumn

        Private columnTotal_Transferencia As Global.System.Data.DataColumn

        Private columnTransferencia_Generada As Global.System.Data.DataColumn

        Private columnIdentificacion_Mensaje As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Transferencias_Cabecera_SEPA"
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

        Public ReadOnly Property Num_TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Transferencia
            End Get
        End Property

        Public ReadOnly Property Medio_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedio_Pago
            End Get
        End Property

        Public ReadOnly Property Desc_Medio_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Medio_Pago
            End Get
        End Property

        Public ReadOnly Property Fecha_Y_Hora_ConfeccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Y_Hora_Confeccion
            End Get
        End Property

        Public ReadOnly Property Fecha_EjecucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Ejecucion
            End Get
        End Property

        Public ReadOnly Property Nombre_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fichero
            End Get
        End Property

        Public ReadOnly Property Transferencia_EmitidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferencia_Emitida
            End Get
        End Property

        Public ReadOnly Property Fecha_Y_Hora_EmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Y_Hora_Emision
            End Get
        End Property

        Public ReadOnly Property Total_TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Transferencia
            End Get
        End Property

        Public ReadOnly Property Transferencia_GeneradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferencia_Generada
            End Get
        End Property

        Public ReadOnly Property Identificacion_MensajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificacion_Mensaje
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Transferencias_Cabecera_SEPARow
            Get
                Return CType(Me.Rows(index),Transferencias_Cabecera_SEPARow)
            End Get
        End Property

        Public Event Transferencias_Cabecera_SEPARowChanging As Transferencias_Cabecera_SEPARowChangeEventHandler

        Public Event Transferencias_Cabecera_SEPARowChanged As Transferencias_Cabecera_SEPARowChangeEventHandler

        Public Event Transferencias_Cabecera_SEPARowDeleting As Transferencias_Cabecera_SEPARowChangeEventHandler

        Public Event Transferencias_Cabecera_SEPARowDeleted As Transferencias_Cabecera_SEPARowChangeEventHandler

        Public Overloads Sub AddTransferencias_Cabecera_SEPARow(ByVal row As Transferencias_Cabecera_SEPARow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTransferencias_Cabecera_SEPARow(ByVal Num_Transferencia As Decimal, ByVal Medio_Pago As Decimal, ByVal Desc_Medio_Pago As String, ByVal Fecha_Y_Hora_Confeccion As Date, ByVal Fecha_Ejecucion As Date, ByVal Nombre_Fichero As String, ByVal Transferencia_Emitida As Boolean, ByVal Fecha_Y_Hora_Emision As Date, ByVal Total_Transferencia As Decimal, ByVal Transferencia_Generada As Boolean, ByVal Identificacion_Mensaje As String) As Transferencias_Cabecera_SEPARow
            Dim rowTransferencias_Cabecera_SEPARow As Transferencias_Cabecera_SEPARow = CType(Me.NewRow,Transferencias_Cabecera_SEPARow)
            Dim columnValuesArray() As Object = New Object() {Num_Transferencia, Medio_Pago, Desc_Medio_Pago, Fecha_Y_Hora_Confeccion, Fecha_Ejecucion, Nombre_Fichero, Transferencia_Emitida, Fecha_Y_Hora_Emision, Total_Transferencia, Transferencia_Generada, Identificacion_Mensaje}
            rowTransferencias_Cabecera_SEPARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransferencias_Cabecera_SEPARow)
            Return rowTransferencias_Cabecera_SEPARow
        End Function

        Public Function FindByNum_Transferencia(ByVal Num_Transferencia As Decimal) As Transferencias_Cabecera_SEPARow
            Return CType(Me.Rows.Find(New Object() {Num_Transferencia}),Transferencias_Cabecera_SEPARow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Transferencias_Cabecera_SEPADataTable = CType(MyBase.Clone,Transferencias_Cabecera_SEPADataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Transferencias_Cabecera_SEPADataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNum_Transferencia = MyBase.Columns("Num_Transferencia")
            Me.columnMedio_Pago = MyBase.Columns("Medio_Pago")
            Me.columnDesc_Medio_Pago = MyBase.Columns("Desc_Medio_Pago")
            Me.columnFecha_Y_Hora_Confeccion = MyBase.Columns("Fecha_Y_Hora_Confeccion")
            Me.columnFecha_Ejecucion = MyBase.Columns("Fecha_Ejecucion")
            Me.columnNombre_Fichero = MyBase.Columns("Nombre_Fichero")
            Me.columnTransferencia_Emitida = MyBase.Columns("Transferencia_Emitida")
            Me.columnFecha_Y_Hora_Emision = MyBase.Columns("Fecha_Y_Hora_Emision")
            Me.columnTotal_Transferencia = MyBase.Columns("Total_Transferencia")
            Me.columnTransferencia_Generada = MyBase.Columns("Transferencia_Generada")
            Me.columnIdentificacion_Mensaje = MyBase.Columns("Identificacion_Mensaje")
        End Sub

        Private Sub InitClass()
            Me.columnNum_Transferencia = New Global.System.Data.DataColumn("Num_Transferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transferencia)
            Me.columnMedio_Pago = New Global.System.Data.DataColumn("Medio_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedio_Pago)
            Me.columnDesc_Medio_Pago = New Global.System.Data.DataColumn("Desc_Medio_Pago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Medio_Pago)
            Me.columnFecha_Y_Hora_Confeccion = New Global.System.Data.DataColumn("Fecha_Y_Hora_Confeccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Y_Hora_Confeccion)
            Me.columnFecha_Ejecucion = New Global.System.Data.DataColumn("Fecha_Ejecucion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Ejecucion)
            Me.columnNombre_Fichero = New Global.System.Data.DataColumn("Nombre_Fichero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fichero)
            Me.columnTransferencia_Emitida = New Global.System.Data.DataColumn("Transferencia_Emitida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferencia_Emitida)
            Me.columnFecha_Y_Hora_Emision = New Global.System.Data.DataColumn("Fecha_Y_Hora_Emision", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Y_Hora_Emision)
            Me.columnTotal_Transferencia = New Global.System.Data.DataColumn("Total_Transferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Transferencia)
            Me.columnTransferencia_Generada = New Global.System.Data.DataColumn("Transferencia_Generada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferencia_Generada)
            Me.columnIdentificacion_Mensaje = New Global.System.Data.DataColumn("Identificacion_Mensaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificacion_Mensaje)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNum_Transferencia}, true))
            Me.columnNum_Transferencia.AllowDBNull = false
        End Sub

        Public Function NewTransferencias_Cabecera_SEPARow() As Transferencias_Cabecera_SEPARow
            Return CType(Me.NewRow,Transferencias_Cabecera_SEPARow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Transferencias_Cabecera_SEPARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Transferencias_Cabecera_SEPARow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Transferencias_Cabecera_SEPARowChanged(Me, New Transferencias_Cabecera_SEPARowChangeEvent(CType(e.Row,Transferencias_Cabecera_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Transferencias_Cabecera_SEPARowChanging(Me, New Transferencias_Cabecera_SEPARowChangeEvent(CType(e.Row,Transferencias_Cabecera_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Transferencias_Cabecera_SEPARowDeleted(Me, New Transferencias_Cabecera_SEPARowChangeEvent(CType(e.Row,Transferencias_Cabecera_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Transferencias_Cabecera_SEPARowDeleting(Me, New Transferencias_Cabecera_SEPARowChangeEvent(CType(e.Row,Transferencias_Cabecera_SEPARow), e.Action))
        End Sub

        Public Sub RemoveTransferencias_Cabecera_SEPARow(ByVal row As Transferencias_Cabecera_SEPARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Transferencias_Cabecera_SEPARow
        Inherits Global.System.Data.DataRow

        Private tableTransferencias_Cabecera_SEPA As Transferencias_Cabecera_SEPADataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransferencias_Cabecera_SEPA = CType(Me.Table,Transferencias_Cabecera_SEPADataTable)
        End Sub

        Public Property Num_Transferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Num_TransferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Transferencia' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Num_TransferenciaColumn) = value
            End Set
        End Property

        Public Property Medio_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Medio_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medio_Pago' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Medio_PagoColumn) = value
            End Set
        End Property

        Public Property Desc_Medio_Pago() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Desc_Medio_PagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Medio_Pago' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Desc_Medio_PagoColumn) = value
            End Set
        End Property

        Public Property Fecha_Y_Hora_Confeccion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Fecha_Y_Hora_ConfeccionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Y_Hora_Confeccion' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Fecha_Y_Hora_ConfeccionColumn) = value
            End Set
        End Property

        Public Property Nombre_Fichero() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Nombre_FicheroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fichero' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Nombre_FicheroColumn) = value
            End Set
        End Property

        Public Property Transferencia_Emitida() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Transferencia_EmitidaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transferencia_Emitida' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Transferencia_EmitidaColumn) = value
            End Set
        End Property

        Public Property Fecha_Y_Hora_Emision() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Fecha_Y_Hora_EmisionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Y_Hora_Emision' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Fecha_Y_Hora_EmisionColumn) = value
            End Set
        End Property

        Public Property Total_Transferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Total_TransferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Transferencia' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Total_TransferenciaColumn) = value
            End Set
        End Property

        Public Property Identificacion_Mensaje() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Cabecera_SEPA.Identificacion_MensajeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Identificacion_Mensaje' in table 'Transferencias_Cabecera_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Cabecera_SEPA.Identificacion_MensajeColumn) = value
            End Set
        End Property
    End Class

    Public Class Transferencias_Cabecera_SEPARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Transferencias_Cabecera_SEPARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Transferencias_Cabecera_SEPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Transferencias_Cabecera_SEPARow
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

    Partial Public Class Transferencias_Lineas_SEPADataTable
        Inherits Global.System.Data.TypedTableBase(Of Transferencias_Lineas_SEPARow)

        Private columnNum_Transferencia As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnNum_Serie As Global.System.Data.DataColumn

        Private columnNum_Factura As Global.System.Data.DataColumn

        Private columnFecha_Factura As Global.System.Data.DataColumn

        Private columnNum_Recibo As Global.System.Data.DataColumn

        Private columnCodigo_Proveedor As Global.System.Data.DataColumn

        Private columnNombre_Proveedor As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnCta_IBAN As Global.System.Data.DataColumn

        Private columnCta_Bancaria As Global.System.Data.DataColumn

        Private columnBIC As Global.System.Data.DataColumn

        Private columnConcepto_Transferencia As Global.System.Data.DataColumn

        Private columnApunte_Manual As Global.System.Data.DataColumn

        Private columnTransferencia_Nomina As Global.System.Data.DataColumn

        Private columnOrigen_Transferencia As Global.System.Data.DataColumn

        Private columnReferencia As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Transferencias_Lineas_SEPA"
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

        Public ReadOnly Property Num_TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Transferencia
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Num_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie
            End Get
        End Property

        Public ReadOnly Property Num_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Factura
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
            End Get
        End Property

        Public ReadOnly Property Num_ReciboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Recibo
            End Get
        End Property

        Public ReadOnly Property Codigo_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Proveedor
            End Get
        End Property

        Public ReadOnly Property Nombre_ProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Proveedor
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_IBAN
            End Get
        End Property

        Public ReadOnly Property Cta_BancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Bancaria
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        Public ReadOnly Property Concepto_TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto_Transferencia
            End Get
        End Property

        Public ReadOnly Property Apunte_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApunte_Manual
            End Get
        End Property

        Public ReadOnly Property Transferencia_NominaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferencia_Nomina
            End Get
        End Property

        Public ReadOnly Property Origen_TransferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigen_Transferencia
            End Get
        End Property

        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Transferencias_Lineas_SEPARow
            Get
                Return CType(Me.Rows(index),Transferencias_Lineas_SEPARow)
            End Get
        End Property

        Public Event Transferencias_Lineas_SEPARowChanging As Transferencias_Lineas_SEPARowChangeEventHandler

        Public Event Transferencias_Lineas_SEPARowChanged As Transferencias_Lineas_SEPARowChangeEventHandler

        Public Event Transferencias_Lineas_SEPARowDeleting As Transferencias_Lineas_SEPARowChangeEventHandler

        Public Event Transferencias_Lineas_SEPARowDeleted As Transferencias_Lineas_SEPARowChangeEventHandler

        Public Overloads Sub AddTransferencias_Lineas_SEPARow(ByVal row As Transferencias_Lineas_SEPARow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTransferencias_Lineas_SEPARow(ByVal Num_Transferencia As Decimal, ByVal Linea As Decimal, ByVal Num_Serie As String, ByVal Num_Factura As Decimal, ByVal Fecha_Factura As Date, ByVal Num_Recibo As Decimal, ByVal Codigo_Proveedor As Decimal, ByVal Nombre_Proveedor As String, ByVal Importe As Decimal, ByVal Fecha As Date, ByVal Cta_IBAN As String, ByVal Cta_Bancaria As String, ByVal BIC As String, ByVal Concepto_Transferencia As String, ByVal Apunte_Manual As Boolean, ByVal Transferencia_Nomina As Boolean, ByVal Origen_Transferencia As String, ByVal Referencia As String) As Transferencias_Lineas_SEPARow
            Dim rowTransferencias_Lineas_SEPARow As Transferencias_Lineas_SEPARow = CType(Me.NewRow,Transferencias_Lineas_SEPARow)
            Dim columnValuesArray() As Object = New Object() {Num_Transferencia, Linea, Num_Serie, Num_Factura, Fecha_Factura, Num_Recibo, Codigo_Proveedor, Nombre_Proveedor, Importe, Fecha, Cta_IBAN, Cta_Bancaria, BIC, Concepto_Transferencia, Apunte_Manual, Transferencia_Nomina, Origen_Transferencia, Referencia}
            rowTransferencias_Lineas_SEPARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransferencias_Lineas_SEPARow)
            Return rowTransferencias_Lineas_SEPARow
        End Function

        Public Function FindByLineaNum_Transferencia(ByVal Linea As Decimal, ByVal Num_Transferencia As Decimal) As Transferencias_Lineas_SEPARow
            Return CType(Me.Rows.Find(New Object() {Linea, Num_Transferencia}),Transferencias_Lineas_SEPARow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Transferencias_Lineas_SEPADataTable = CType(MyBase.Clone,Transferencias_Lineas_SEPADataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Transferencias_Lineas_SEPADataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNum_Transferencia = MyBase.Columns("Num_Transferencia")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNum_Serie = MyBase.Columns("Num_Serie")
            Me.columnNum_Factura = MyBase.Columns("Num_Factura")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnNum_Recibo = MyBase.Columns("Num_Recibo")
            Me.columnCodigo_Proveedor = MyBase.Columns("Codigo_Proveedor")
            Me.columnNombre_Proveedor = MyBase.Columns("Nombre_Proveedor")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCta_IBAN = MyBase.Columns("Cta_IBAN")
            Me.columnCta_Bancaria = MyBase.Columns("Cta_Bancaria")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnConcepto_Transferencia = MyBase.Columns("Concepto_Transferencia")
            Me.columnApunte_Manual = MyBase.Columns("Apunte_Manual")
            Me.columnTransferencia_Nomina = MyBase.Columns("Transferencia_Nomina")
            Me.columnOrigen_Transferencia = MyBase.Columns("Origen_Transferencia")
            Me.columnReferencia = MyBase.Columns("Referencia")
        End Sub

        Private Sub InitClass()
            Me.columnNum_Transferencia = New Global.System.Data.DataColumn("Num_Transferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Transferencia)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNum_Serie = New Global.System.Data.DataColumn("Num_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Serie)
            Me.columnNum_Factura = New Global.System.Data.DataColumn("Num_Factura", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Factura)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnNum_Recibo = New Global.System.Data.DataColumn("Num_Recibo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Recibo)
            Me.columnCodigo_Proveedor = New Global.System.Data.DataColumn("Codigo_Proveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Proveedor)
            Me.columnNombre_Proveedor = New Global.System.Data.DataColumn("Nombre_Proveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Proveedor)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCta_IBAN = New Global.System.Data.DataColumn("Cta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_IBAN)
            Me.columnCta_Bancaria = New Global.System.Data.DataColumn("Cta_Bancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Bancaria)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnConcepto_Transferencia = New Global.System.Data.DataColumn("Concepto_Transferencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto_Transferencia)
            Me.columnApunte_Manual = New Global.System.Data.DataColumn("Apunte_Manual", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApunte_Manual)
            Me.columnTransferencia_Nomina = New Global.System.Data.DataColumn("Transferencia_Nomina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferencia_Nomina)
            Me.columnOrigen_Transferencia = New Global.System.Data.DataColumn("Origen_Transferencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigen_Transferencia)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnNum_Transferencia}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnNum_Transferencia.AllowDBNull = false
        End Sub

        Public Function NewTransferencias_Lineas_SEPARow() As Transferencias_Lineas_SEPARow
            Return CType(Me.NewRow,Transferencias_Lineas_SEPARow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Transferencias_Lineas_SEPARow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Transferencias_Lineas_SEPARow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Transferencias_Lineas_SEPARowChanged(Me, New Transferencias_Lineas_SEPARowChangeEvent(CType(e.Row,Transferencias_Lineas_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Transferencias_Lineas_SEPARowChanging(Me, New Transferencias_Lineas_SEPARowChangeEvent(CType(e.Row,Transferencias_Lineas_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Transferencias_Lineas_SEPARowDeleted(Me, New Transferencias_Lineas_SEPARowChangeEvent(CType(e.Row,Transferencias_Lineas_SEPARow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Transferencias_Lineas_SEPARowDeleting(Me, New Transferencias_Lineas_SEPARowChangeEvent(CType(e.Row,Transferencias_Lineas_SEPARow), e.Action))
        End Sub

        Public Sub RemoveTransferencias_Lineas_SEPARow(ByVal row As Transferencias_Lineas_SEPARow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Transferencias_Lineas_SEPARow
        Inherits Global.System.Data.DataRow

        Private tableTransferencias_Lineas_SEPA As Transferencias_Lineas_SEPADataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransferencias_Lineas_SEPA = CType(Me.Table,Transferencias_Lineas_SEPADataTable)
        End Sub

        Public Property Num_Transferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Num_TransferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Transferencia' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Num_TransferenciaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.LineaColumn) = value
            End Set
        End Property

        Public Property Num_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Num_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Serie' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Num_SerieColumn) = value
            End Set
        End Property

        Public Property Num_Factura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Num_FacturaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Factura' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Num_FacturaColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Fecha_FacturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Num_Recibo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Num_ReciboColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Recibo' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Num_ReciboColumn) = value
            End Set
        End Property

        Public Property Codigo_Proveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Codigo_ProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Proveedor' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Codigo_ProveedorColumn) = value
            End Set
        End Property

        Public Property Nombre_Proveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Nombre_ProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Proveedor' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Nombre_ProveedorColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.ImporteColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.FechaColumn) = value
            End Set
        End Property

        Public Property Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_IBAN' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Cta_Bancaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Cta_BancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Bancaria' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Cta_BancariaColumn) = value
            End Set
        End Property

        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.BICColumn) = value
            End Set
        End Property

        Public Property Apunte_Manual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.Apunte_ManualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apunte_Manual' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.Apunte_ManualColumn) = value
            End Set
        End Property

        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferencias_Lineas_SEPA.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia' in table 'Transferencias_Lineas_SEPA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferencias_Lineas_SEPA.ReferenciaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableTransferencias_Lineas_SEPA.FechaColumn)
        End Function
    End Class

    Public Class Transferencias_Lineas_SEPARowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Transferencias_Lineas_SEPARow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Transferencias_Lineas_SEPARow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Transferencias_Lineas_SEPARow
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
    Public Delegate Sub VistaLineasTransferenciasRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaLineasTransferenciasRowChangeEvent)

    Partial Public Class VistaLineasTransferenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaLineasTransferenciasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaLineasTransferencias"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaLineasTransferenciasRow
            Get
                Return CType(Me.Rows(index),VistaLineasTransferenciasRow)
            End Get
        End Property

        Public Event VistaLineasTransferenciasRowChanging As VistaLineasTransferenciasRowChangeEventHandler

        Public Event VistaLineasTransferenciasRowChanged As VistaLineasTransferenciasRowChangeEventHandler

        Public Event VistaLineasTransferenciasRowDeleting As VistaLineasTransferenciasRowChangeEventHandler

        Public Event VistaLineasTransferenciasRowDeleted As VistaLineasTransferenciasRowChangeEventHandler

        Public Overloads Sub AddVistaLineasTransferenciasRow(ByVal row As VistaLineasTransferenciasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaLineasTransferenciasDataTable = CType(MyBase.Clone,VistaLineasTransferenciasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaLineasTransferenciasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewVistaLineasTransferenciasRow() As VistaLineasTransferenciasRow
            Return CType(Me.NewRow,VistaLineasTransferenciasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaLineasTransferenciasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaLineasTransferenciasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaLineasTransferenciasRowChanged(Me, New VistaLineasTransferenciasRowChangeEvent(CType(e.Row,VistaLineasTransferenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaLineasTransferenciasRowChanging(Me, New VistaLineasTransferenciasRowChangeEvent(CType(e.Row,VistaLineasTransferenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaLineasTransferenciasRowDeleted(Me, New VistaLineasTransferenciasRowChangeEvent(CType(e.Row,VistaLineasTransferenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaLineasTransferenciasRowDeleting(Me, New VistaLineasTransferenciasRowChangeEvent(CType(e.Row,VistaLineasTransferenciasRow), e.Action))
        End Sub

        Public Sub RemoveVistaLineasTransferenciasRow(ByVal row As VistaLineasTransferenciasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaLineasTransferenciasRow
        Inherits Global.System.Data.DataRow
        Private tableVistaLineasTransferencias As VistaLineasTransferenciasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaLineasTransferencias = CType(Me.Table,VistaLineasTransferenciasDataTable)
        End Sub

    End Class

    Public Class VistaLineasTransferenciasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As VistaLineasTransferenciasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaLineasTransferenciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaLineasTransferenciasRow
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
