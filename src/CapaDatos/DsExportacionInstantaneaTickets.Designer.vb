Option Strict Off
Option Explicit On

' Typed DataSet DsExportacionInstantaneaTickets: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsExportacionInstantaneaTickets
    Inherits Global.System.Data.DataSet

    Private tableExportacionInstantaneaTickets As ExportacionInstantaneaTicketsDataTable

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
    Public ReadOnly Property ExportacionInstantaneaTickets() As ExportacionInstantaneaTicketsDataTable
        Get
            Return Me.tableExportacionInstantaneaTickets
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
        Dim cln As DsExportacionInstantaneaTickets = CType(MyBase.Clone,DsExportacionInstantaneaTickets)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableExportacionInstantaneaTickets = CType(MyBase.Tables("ExportacionInstantaneaTickets"),ExportacionInstantaneaTicketsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExportacionInstantaneaTickets) Is Nothing) Then
                Me.tableExportacionInstantaneaTickets.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsExportacionInstantaneaTickets"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsExportacionInstantaneaTickets.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableExportacionInstantaneaTickets = New ExportacionInstantaneaTicketsDataTable()
        MyBase.Tables.Add(Me.tableExportacionInstantaneaTickets)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ExportacionInstantaneaTicketsRowChangeEventHandler(ByVal sender As Object, ByVal e As ExportacionInstantaneaTicketsRowChangeEvent)

    Partial Public Class ExportacionInstantaneaTicketsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ExportacionInstantaneaTicketsRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTipo_Exportacion As Global.System.Data.DataColumn

        Private columnNum_Puerto As Global.System.Data.DataColumn

        Private columnVelocidad_Transmision As Global.System.Data.DataColumn

        Private columnParidad As Global.System.Data.DataColumn

        Private columnNum_Bits As Global.System.Data.DataColumn

        Private columnNum_Bits_Paro As Global.System.Data.DataColumn

        Private columnCadenaInicioTransmision As Global.System.Data.DataColumn

        Private columnCadenaFinTransmision As Global.System.Data.DataColumn

        Private columnTxt_Directorio As Global.System.Data.DataColumn

        Private columnTxt_TipoNombreFichero As Global.System.Data.DataColumn

        Private columnTxt_NombreFichero As Global.System.Data.DataColumn

        Private columnPlantilla_Exportacion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ExportacionInstantaneaTickets"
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

        Public ReadOnly Property Tipo_ExportacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Exportacion
            End Get
        End Property

        Public ReadOnly Property Num_PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Puerto
            End Get
        End Property

        Public ReadOnly Property Velocidad_TransmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVelocidad_Transmision
            End Get
        End Property

        Public ReadOnly Property ParidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParidad
            End Get
        End Property

        Public ReadOnly Property Num_BitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Bits
            End Get
        End Property

        Public ReadOnly Property Num_Bits_ParoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Bits_Paro
            End Get
        End Property

        Public ReadOnly Property CadenaInicioTransmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaInicioTransmision
            End Get
        End Property

        Public ReadOnly Property CadenaFinTransmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaFinTransmision
            End Get
        End Property

        Public ReadOnly Property Txt_DirectorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt_Directorio
            End Get
        End Property

        Public ReadOnly Property Txt_TipoNombreFicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt_TipoNombreFichero
            End Get
        End Property

        Public ReadOnly Property Txt_NombreFicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxt_NombreFichero
            End Get
        End Property

        Public ReadOnly Property Plantilla_ExportacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlantilla_Exportacion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ExportacionInstantaneaTicketsRow
            Get
                Return CType(Me.Rows(index),ExportacionInstantaneaTicketsRow)
            End Get
        End Property

        Public Event ExportacionInstantaneaTicketsRowChanging As ExportacionInstantaneaTicketsRowChangeEventHandler

        Public Event ExportacionInstantaneaTicketsRowChanged As ExportacionInstantaneaTicketsRowChangeEventHandler

        Public Event ExportacionInstantaneaTicketsRowDeleting As ExportacionInstantaneaTicketsRowChangeEventHandler

        Public Event ExportacionInstantaneaTicketsRowDeleted As ExportacionInstantaneaTicketsRowChangeEventHandler

        Public Overloads Sub AddExportacionInstantaneaTicketsRow(ByVal row As ExportacionInstantaneaTicketsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddExportacionInstantaneaTicketsRow(ByVal Terminal As Decimal, ByVal Tipo_Exportacion As Integer, ByVal Num_Puerto As Decimal, ByVal Velocidad_Transmision As Integer, ByVal Paridad As Integer, ByVal Num_Bits As Integer, ByVal Num_Bits_Paro As Integer, ByVal CadenaInicioTransmision As String, ByVal CadenaFinTransmision As String, ByVal Txt_Directorio As String, ByVal Txt_TipoNombreFichero As Integer, ByVal Txt_NombreFichero As String, ByVal Plantilla_Exportacion As Decimal) As ExportacionInstantaneaTicketsRow
            Dim rowExportacionInstantaneaTicketsRow As ExportacionInstantaneaTicketsRow = CType(Me.NewRow,ExportacionInstantaneaTicketsRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Tipo_Exportacion, Num_Puerto, Velocidad_Transmision, Paridad, Num_Bits, Num_Bits_Paro, CadenaInicioTransmision, CadenaFinTransmision, Txt_Directorio, Txt_TipoNombreFichero, Txt_NombreFichero, Plantilla_Exportacion}
            rowExportacionInstantaneaTicketsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowExportacionInstantaneaTicketsRow)
            Return rowExportacionInstantaneaTicketsRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As ExportacionInstantaneaTicketsRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),ExportacionInstantaneaTicketsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ExportacionInstantaneaTicketsDataTable = CType(MyBase.Clone,ExportacionInstantaneaTicketsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExportacionInstantaneaTicketsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTipo_Exportacion = MyBase.Columns("Tipo_Exportacion")
            Me.columnNum_Puerto = MyBase.Columns("Num_Puerto")
            Me.columnVelocidad_Transmision = MyBase.Columns("Velocidad_Transmision")
            Me.columnParidad = MyBase.Columns("Paridad")
            Me.columnNum_Bits = MyBase.Columns("Num_Bits")
            Me.columnNum_Bits_Paro = MyBase.Columns("Num_Bits_Paro")
            Me.columnCadenaInicioTransmision = MyBase.Columns("CadenaInicioTransmision")
            Me.columnCadenaFinTransmision = MyBase.Columns("CadenaFinTransmision")
            Me.columnTxt_Directorio = MyBase.Columns("Txt_Directorio")
            Me.columnTxt_TipoNombreFichero = MyBase.Columns("Txt_TipoNombreFichero")
            Me.columnTxt_NombreFichero = MyBase.Columns("Txt_NombreFichero")
            Me.columnPlantilla_Exportacion = MyBase.Columns("Plantilla_Exportacion")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTipo_Exportacion = New Global.System.Data.DataColumn("Tipo_Exportacion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Exportacion)
            Me.columnNum_Puerto = New Global.System.Data.DataColumn("Num_Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Puerto)
            Me.columnVelocidad_Transmision = New Global.System.Data.DataColumn("Velocidad_Transmision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVelocidad_Transmision)
            Me.columnParidad = New Global.System.Data.DataColumn("Paridad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParidad)
            Me.columnNum_Bits = New Global.System.Data.DataColumn("Num_Bits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Bits)
            Me.columnNum_Bits_Paro = New Global.System.Data.DataColumn("Num_Bits_Paro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Bits_Paro)
            Me.columnCadenaInicioTransmision = New Global.System.Data.DataColumn("CadenaInicioTransmision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaInicioTransmision)
            Me.columnCadenaFinTransmision = New Global.System.Data.DataColumn("CadenaFinTransmision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaFinTransmision)
            Me.columnTxt_Directorio = New Global.System.Data.DataColumn("Txt_Directorio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxt_Directorio)
            Me.columnTxt_TipoNombreFichero = New Global.System.Data.DataColumn("Txt_TipoNombreFichero", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxt_TipoNombreFichero)
            Me.columnTxt_NombreFichero = New Global.System.Data.DataColumn("Txt_NombreFichero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTxt_NombreFichero)
            Me.columnPlantilla_Exportacion = New Global.System.Data.DataColumn("Plantilla_Exportacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlantilla_Exportacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewExportacionInstantaneaTicketsRow() As ExportacionInstantaneaTicketsRow
            Return CType(Me.NewRow,ExportacionInstantaneaTicketsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ExportacionInstantaneaTicketsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ExportacionInstantaneaTicketsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ExportacionInstantaneaTicketsRowChanged(Me, New ExportacionInstantaneaTicketsRowChangeEvent(CType(e.Row,ExportacionInstantaneaTicketsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ExportacionInstantaneaTicketsRowChanging(Me, New ExportacionInstantaneaTicketsRowChangeEvent(CType(e.Row,ExportacionInstantaneaTicketsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ExportacionInstantaneaTicketsRowDeleted(Me, New ExportacionInstantaneaTicketsRowChangeEvent(CType(e.Row,ExportacionInstantaneaTicketsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ExportacionInstantaneaTicketsRowDeleting(Me, New ExportacionInstantaneaTicketsRowChangeEvent(CType(e.Row,ExportacionInstantaneaTicketsRow), e.Action))
        End Sub

        Public Sub RemoveExportacionInstantaneaTicketsRow(ByVal row As ExportacionInstantaneaTicketsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ExportacionInstantaneaTicketsRow
        Inherits Global.System.Data.DataRow

        Private tableExportacionInstantaneaTickets As ExportacionInstantaneaTicketsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableExportacionInstantaneaTickets = CType(Me.Table,ExportacionInstantaneaTicketsDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportacionInstantaneaTickets.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ExportacionInstantaneaTickets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportacionInstantaneaTickets.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableExportacionInstantaneaTickets.Num_PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Puerto' in table 'ExportacionInstantaneaTickets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportacionInstantaneaTickets.Num_PuertoColumn) = value
            End Set
        End Property

        Public Property Velocidad_Transmision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExportacionInstantaneaTickets.Velocidad_TransmisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Velocidad_Transmision' in table 'ExportacionInstantaneaTickets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportacionInstantaneaTickets.Velocidad_TransmisionColumn) = value
            End Set
        End Property

        Public Property Paridad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExportacionInstantaneaTickets.ParidadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paridad' in table 'ExportacionInstantaneaTickets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportacionInstantaneaTickets.ParidadColumn) = value
            End Set
        End Property

        Public Property Num_Bits() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExportacionInstantaneaTickets.Num_BitsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Bits' in table 'ExportacionInstantaneaTickets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportacionInstantaneaTickets.Num_BitsColumn) = value
            End Set
        End Property

        Public Property Num_Bits_Paro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableExportacionInstantaneaTickets.Num_Bits_ParoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Bits_Paro' in table 'ExportacionInstantaneaTickets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableExportacionInstantaneaTickets.Num_Bits_ParoColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableExportacionInstantaneaTickets.TerminalColumn)
        End Function
    End Class

    Public Class ExportacionInstantaneaTicketsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ExportacionInstantaneaTicketsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ExportacionInstantaneaTicketsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ExportacionInstantaneaTicketsRow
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
