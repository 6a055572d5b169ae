Option Strict Off
Option Explicit On

' Typed DataSet DsPerfilReservas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPerfilReservas
    Inherits Global.System.Data.DataSet

    Private tablePerfilReservas_Lineas As PerfilReservas_LineasDataTable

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
    Public ReadOnly Property PerfilReservas_Lineas() As PerfilReservas_LineasDataTable
        Get
            Return Me.tablePerfilReservas_Lineas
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
        Dim cln As DsPerfilReservas = CType(MyBase.Clone,DsPerfilReservas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePerfilReservas_Lineas = CType(MyBase.Tables("PerfilReservas_Lineas"),PerfilReservas_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfilReservas_Lineas) Is Nothing) Then
                Me.tablePerfilReservas_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPerfilReservas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPerfilReservas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePerfilReservas_Lineas = New PerfilReservas_LineasDataTable()
        MyBase.Tables.Add(Me.tablePerfilReservas_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub PerfilReservas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PerfilReservas_LineasRowChangeEvent)

    Partial Public Class PerfilReservas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerfilReservas_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnHoraInicial_Comida As Global.System.Data.DataColumn

        Private columnHoraFinal_Comida As Global.System.Data.DataColumn

        Private columnIntervalo_Comida As Global.System.Data.DataColumn

        Private columnHoraInicial_Cena As Global.System.Data.DataColumn

        Private columnHoraFinal_Cena As Global.System.Data.DataColumn

        Private columnIntervalo_Cena As Global.System.Data.DataColumn

        Private columnNumeroMesasDe_2 As Global.System.Data.DataColumn

        Private columnNumeroMesasDe_4 As Global.System.Data.DataColumn

        Private columnNumeroMesasDe_5 As Global.System.Data.DataColumn

        Private columnNumeroMesasDe_6 As Global.System.Data.DataColumn

        Private columnNumeroMesasDe_8 As Global.System.Data.DataColumn

        Private columnNumeroMesasDe_10 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PerfilReservas_Lineas"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property HoraInicial_ComidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial_Comida
            End Get
        End Property

        Public ReadOnly Property HoraFinal_ComidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinal_Comida
            End Get
        End Property

        Public ReadOnly Property Intervalo_ComidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalo_Comida
            End Get
        End Property

        Public ReadOnly Property HoraInicial_CenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial_Cena
            End Get
        End Property

        Public ReadOnly Property HoraFinal_CenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinal_Cena
            End Get
        End Property

        Public ReadOnly Property Intervalo_CenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalo_Cena
            End Get
        End Property

        Public ReadOnly Property NumeroMesasDe_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMesasDe_2
            End Get
        End Property

        Public ReadOnly Property NumeroMesasDe_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMesasDe_4
            End Get
        End Property

        Public ReadOnly Property NumeroMesasDe_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMesasDe_5
            End Get
        End Property

        Public ReadOnly Property NumeroMesasDe_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMesasDe_6
            End Get
        End Property

        Public ReadOnly Property NumeroMesasDe_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMesasDe_8
            End Get
        End Property

        Public ReadOnly Property NumeroMesasDe_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMesasDe_10
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PerfilReservas_LineasRow
            Get
                Return CType(Me.Rows(index),PerfilReservas_LineasRow)
            End Get
        End Property

        Public Event PerfilReservas_LineasRowChanging As PerfilReservas_LineasRowChangeEventHandler

        Public Event PerfilReservas_LineasRowChanged As PerfilReservas_LineasRowChangeEventHandler

        Public Event PerfilReservas_LineasRowDeleting As PerfilReservas_LineasRowChangeEventHandler

        Public Event PerfilReservas_LineasRowDeleted As PerfilReservas_LineasRowChangeEventHandler

        Public Overloads Sub AddPerfilReservas_LineasRow(ByVal row As PerfilReservas_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPerfilReservas_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Salon As Decimal, ByVal HoraInicial_Comida As Date, ByVal HoraFinal_Comida As Date, ByVal Intervalo_Comida As Decimal, ByVal HoraInicial_Cena As Date, ByVal HoraFinal_Cena As Date, ByVal Intervalo_Cena As Decimal, ByVal NumeroMesasDe_2 As Decimal, ByVal NumeroMesasDe_4 As Decimal, ByVal NumeroMesasDe_5 As Decimal, ByVal NumeroMesasDe_6 As Decimal, ByVal NumeroMesasDe_8 As Decimal, ByVal NumeroMesasDe_10 As Decimal) As PerfilReservas_LineasRow
            Dim rowPerfilReservas_LineasRow As PerfilReservas_LineasRow = CType(Me.NewRow,PerfilReservas_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Salon, HoraInicial_Comida, HoraFinal_Comida, Intervalo_Comida, HoraInicial_Cena, HoraFinal_Cena, Intervalo_Cena, NumeroMesasDe_2, NumeroMesasDe_4, NumeroMesasDe_5, NumeroMesasDe_6, NumeroMesasDe_8, NumeroMesasDe_10}
            rowPerfilReservas_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfilReservas_LineasRow)
            Return rowPerfilReservas_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As PerfilReservas_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),PerfilReservas_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerfilReservas_LineasDataTable = CType(MyBase.Clone,PerfilReservas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerfilReservas_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnHoraInicial_Comida = MyBase.Columns("HoraInicial_Comida")
            Me.columnHoraFinal_Comida = MyBase.Columns("HoraFinal_Comida")
            Me.columnIntervalo_Comida = MyBase.Columns("Intervalo_Comida")
            Me.columnHoraInicial_Cena = MyBase.Columns("HoraInicial_Cena")
            Me.columnHoraFinal_Cena = MyBase.Columns("HoraFinal_Cena")
            Me.columnIntervalo_Cena = MyBase.Columns("Intervalo_Cena")
            Me.columnNumeroMesasDe_2 = MyBase.Columns("NumeroMesasDe_2")
            Me.columnNumeroMesasDe_4 = MyBase.Columns("NumeroMesasDe_4")
            Me.columnNumeroMesasDe_5 = MyBase.Columns("NumeroMesasDe_5")
            Me.columnNumeroMesasDe_6 = MyBase.Columns("NumeroMesasDe_6")
            Me.columnNumeroMesasDe_8 = MyBase.Columns("NumeroMesasDe_8")
            Me.columnNumeroMesasDe_10 = MyBase.Columns("NumeroMesasDe_10")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnHoraInicial_Comida = New Global.System.Data.DataColumn("HoraInicial_Comida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraInicial_Comida)
            Me.columnHoraFinal_Comida = New Global.System.Data.DataColumn("HoraFinal_Comida", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraFinal_Comida)
            Me.columnIntervalo_Comida = New Global.System.Data.DataColumn("Intervalo_Comida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalo_Comida)
            Me.columnHoraInicial_Cena = New Global.System.Data.DataColumn("HoraInicial_Cena", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraInicial_Cena)
            Me.columnHoraFinal_Cena = New Global.System.Data.DataColumn("HoraFinal_Cena", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraFinal_Cena)
            Me.columnIntervalo_Cena = New Global.System.Data.DataColumn("Intervalo_Cena", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalo_Cena)
            Me.columnNumeroMesasDe_2 = New Global.System.Data.DataColumn("NumeroMesasDe_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMesasDe_2)
            Me.columnNumeroMesasDe_4 = New Global.System.Data.DataColumn("NumeroMesasDe_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMesasDe_4)
            Me.columnNumeroMesasDe_5 = New Global.System.Data.DataColumn("NumeroMesasDe_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMesasDe_5)
            Me.columnNumeroMesasDe_6 = New Global.System.Data.DataColumn("NumeroMesasDe_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMesasDe_6)
            Me.columnNumeroMesasDe_8 = New Global.System.Data.DataColumn("NumeroMesasDe_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMesasDe_8)
            Me.columnNumeroMesasDe_10 = New Global.System.Data.DataColumn("NumeroMesasDe_10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMesasDe_10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPerfilReservas_LineasRow() As PerfilReservas_LineasRow
            Return CType(Me.NewRow,PerfilReservas_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerfilReservas_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerfilReservas_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerfilReservas_LineasRowChanged(Me, New PerfilReservas_LineasRowChangeEvent(CType(e.Row,PerfilReservas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerfilReservas_LineasRowChanging(Me, New PerfilReservas_LineasRowChangeEvent(CType(e.Row,PerfilReservas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerfilReservas_LineasRowDeleted(Me, New PerfilReservas_LineasRowChangeEvent(CType(e.Row,PerfilReservas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerfilReservas_LineasRowDeleting(Me, New PerfilReservas_LineasRowChangeEvent(CType(e.Row,PerfilReservas_LineasRow), e.Action))
        End Sub

        Public Sub RemovePerfilReservas_LineasRow(ByVal row As PerfilReservas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PerfilReservas_LineasRow
        Inherits Global.System.Data.DataRow

        Private tablePerfilReservas_Lineas As PerfilReservas_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfilReservas_Lineas = CType(Me.Table,PerfilReservas_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilReservas_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PerfilReservas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilReservas_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilReservas_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PerfilReservas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilReservas_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilReservas_Lineas.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'PerfilReservas_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilReservas_Lineas.SalonColumn) = value
            End Set
        End Property
    End Class

    Public Class PerfilReservas_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PerfilReservas_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PerfilReservas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PerfilReservas_LineasRow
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
