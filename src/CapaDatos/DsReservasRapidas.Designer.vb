Option Strict Off
Option Explicit On

' Typed DataSet DsReservasRapidas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsReservasRapidas
    Inherits Global.System.Data.DataSet

    Private tableReservas_Rapidas As Reservas_RapidasDataTable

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
    Public ReadOnly Property Reservas_Rapidas() As Reservas_RapidasDataTable
        Get
            Return Me.tableReservas_Rapidas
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
        Dim cln As DsReservasRapidas = CType(MyBase.Clone,DsReservasRapidas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableReservas_Rapidas = CType(MyBase.Tables("Reservas_Rapidas"),Reservas_RapidasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservas_Rapidas) Is Nothing) Then
                Me.tableReservas_Rapidas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsReservasRapidas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsReservasRapidas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReservas_Rapidas = New Reservas_RapidasDataTable()
        MyBase.Tables.Add(Me.tableReservas_Rapidas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Reservas_RapidasRowChangeEventHandler(ByVal sender As Object, ByVal e As Reservas_RapidasRowChangeEvent)

    Partial Public Class Reservas_RapidasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Reservas_RapidasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombreCliente As Global.System.Data.DataColumn

        Private columnTelefono As Global.System.Data.DataColumn

        Private columnMail As Global.System.Data.DataColumn

        Private columnPax As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnAvisoEnviado As Global.System.Data.DataColumn

        Private columnHoraAviso As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnObservaciones As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Reservas_Rapidas"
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

        Public ReadOnly Property NombreClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCliente
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        Public ReadOnly Property MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail
            End Get
        End Property

        Public ReadOnly Property PaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPax
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property AvisoEnviadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisoEnviado
            End Get
        End Property

        Public ReadOnly Property HoraAvisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraAviso
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Reservas_RapidasRow
            Get
                Return CType(Me.Rows(index),Reservas_RapidasRow)
            End Get
        End Property

        Public Event Reservas_RapidasRowChanging As Reservas_RapidasRowChangeEventHandler

        Public Event Reservas_RapidasRowChanged As Reservas_RapidasRowChangeEventHandler

        Public Event Reservas_RapidasRowDeleting As Reservas_RapidasRowChangeEventHandler

        Public Event Reservas_RapidasRowDeleted As Reservas_RapidasRowChangeEventHandler

        Public Overloads Sub AddReservas_RapidasRow(ByVal row As Reservas_RapidasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservas_RapidasRow(ByVal Codigo As Decimal, ByVal NombreCliente As String, ByVal Telefono As String, ByVal Mail As String, ByVal Pax As Integer, ByVal Mesa As Decimal, ByVal AvisoEnviado As Boolean, ByVal HoraAviso As Date, ByVal Salon As Decimal, ByVal Observaciones As String) As Reservas_RapidasRow
            Dim rowReservas_RapidasRow As Reservas_RapidasRow = CType(Me.NewRow,Reservas_RapidasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, NombreCliente, Telefono, Mail, Pax, Mesa, AvisoEnviado, HoraAviso, Salon, Observaciones}
            rowReservas_RapidasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservas_RapidasRow)
            Return rowReservas_RapidasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Reservas_RapidasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Reservas_RapidasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Reservas_RapidasDataTable = CType(MyBase.Clone,Reservas_RapidasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Reservas_RapidasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnMail = MyBase.Columns("Mail")
            Me.columnPax = MyBase.Columns("Pax")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnAvisoEnviado = MyBase.Columns("AvisoEnviado")
            Me.columnHoraAviso = MyBase.Columns("HoraAviso")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnMail = New Global.System.Data.DataColumn("Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail)
            Me.columnPax = New Global.System.Data.DataColumn("Pax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPax)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnAvisoEnviado = New Global.System.Data.DataColumn("AvisoEnviado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisoEnviado)
            Me.columnHoraAviso = New Global.System.Data.DataColumn("HoraAviso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraAviso)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewReservas_RapidasRow() As Reservas_RapidasRow
            Return CType(Me.NewRow,Reservas_RapidasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Reservas_RapidasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Reservas_RapidasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Reservas_RapidasRowChanged(Me, New Reservas_RapidasRowChangeEvent(CType(e.Row,Reservas_RapidasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Reservas_RapidasRowChanging(Me, New Reservas_RapidasRowChangeEvent(CType(e.Row,Reservas_RapidasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Reservas_RapidasRowDeleted(Me, New Reservas_RapidasRowChangeEvent(CType(e.Row,Reservas_RapidasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Reservas_RapidasRowDeleting(Me, New Reservas_RapidasRowChangeEvent(CType(e.Row,Reservas_RapidasRow), e.Action))
        End Sub

        Public Sub RemoveReservas_RapidasRow(ByVal row As Reservas_RapidasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Reservas_RapidasRow
        Inherits Global.System.Data.DataRow

        Private tableReservas_Rapidas As Reservas_RapidasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservas_Rapidas = CType(Me.Table,Reservas_RapidasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Rapidas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Reservas_Rapidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Rapidas.CodigoColumn) = value
            End Set
        End Property

        Public Property NombreCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Rapidas.NombreClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreCliente' in table 'Reservas_Rapidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Rapidas.NombreClienteColumn) = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Rapidas.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'Reservas_Rapidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Rapidas.TelefonoColumn) = value
            End Set
        End Property

        Public Property Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Rapidas.MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail' in table 'Reservas_Rapidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Rapidas.MailColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Rapidas.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'Reservas_Rapidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Rapidas.MesaColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Rapidas.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Reservas_Rapidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Rapidas.SalonColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Rapidas.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Reservas_Rapidas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Rapidas.ObservacionesColumn) = value
            End Set
        End Property
    End Class

    Public Class Reservas_RapidasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Reservas_RapidasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Reservas_RapidasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Reservas_RapidasRow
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
