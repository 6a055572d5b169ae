Option Strict Off
Option Explicit On

' Typed DataSet DsCintaDeControl: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsCintaDeControl
    Inherits Global.System.Data.DataSet

    Private tableParamCintaDeControl As ParamCintaDeControlDataTable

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
    Public ReadOnly Property ParamCintaDeControl() As ParamCintaDeControlDataTable
        Get
            Return Me.tableParamCintaDeControl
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
        Dim cln As DsCintaDeControl = CType(MyBase.Clone,DsCintaDeControl)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableParamCintaDeControl = CType(MyBase.Tables("ParamCintaDeControl"),ParamCintaDeControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParamCintaDeControl) Is Nothing) Then
                Me.tableParamCintaDeControl.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsCintaDeControl"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCintaDeControl.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableParamCintaDeControl = New ParamCintaDeControlDataTable()
        MyBase.Tables.Add(Me.tableParamCintaDeControl)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ParamCintaDeControlRowChangeEventHandler(ByVal sender As Object, ByVal e As ParamCintaDeControlRowChangeEvent)

    Partial Public Class ParamCintaDeControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParamCintaDeControlRow)

        Private columnCodTerminal As Global.System.Data.DataColumn

        Private columnCodImpresora As Global.System.Data.DataColumn

        Private columnDirectorio_Disco As Global.System.Data.DataColumn

        Private columnTB_Disenyo_Pantalla As Global.System.Data.DataColumn

        Private columnTB_Disenyo_Impresora As Global.System.Data.DataColumn

        Private columnTB_Disenyo_Disco As Global.System.Data.DataColumn

        Private columnTM_Disenyo_Pantalla As Global.System.Data.DataColumn

        Private columnTM_Disenyo_Impresora As Global.System.Data.DataColumn

        Private columnTM_Disenyo_Disco As Global.System.Data.DataColumn

        Private columnFM_Disenyo_Pantalla As Global.System.Data.DataColumn

        Private columnFM_Disenyo_Impresora As Global.System.Data.DataColumn

        Private columnFM_Disenyo_Disco As Global.System.Data.DataColumn

        Private columnFA_Disenyo_Pantalla As Global.System.Data.DataColumn

        Private columnFA_Disenyo_Impresora As Global.System.Data.DataColumn

        Private columnFA_Disenyo_Disco As Global.System.Data.DataColumn

        Private columnFR_Disenyo_Pantalla As Global.System.Data.DataColumn

        Private columnFR_Disenyo_Impresora As Global.System.Data.DataColumn

        Private columnFR_Disenyo_Disco As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ParamCintaDeControl"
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

        Public ReadOnly Property CodTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodTerminal
            End Get
        End Property

        Public ReadOnly Property CodImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodImpresora
            End Get
        End Property

        Public ReadOnly Property Directorio_DiscoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorio_Disco
            End Get
        End Property

        Public ReadOnly Property TB_Disenyo_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_Disenyo_Pantalla
            End Get
        End Property

        Public ReadOnly Property TB_Disenyo_ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_Disenyo_Impresora
            End Get
        End Property

        Public ReadOnly Property TB_Disenyo_DiscoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTB_Disenyo_Disco
            End Get
        End Property

        Public ReadOnly Property TM_Disenyo_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTM_Disenyo_Pantalla
            End Get
        End Property

        Public ReadOnly Property TM_Disenyo_ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTM_Disenyo_Impresora
            End Get
        End Property

        Public ReadOnly Property TM_Disenyo_DiscoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTM_Disenyo_Disco
            End Get
        End Property

        Public ReadOnly Property FM_Disenyo_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFM_Disenyo_Pantalla
            End Get
        End Property

        Public ReadOnly Property FM_Disenyo_ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFM_Disenyo_Impresora
            End Get
        End Property

        Public ReadOnly Property FM_Disenyo_DiscoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFM_Disenyo_Disco
            End Get
        End Property

        Public ReadOnly Property FA_Disenyo_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFA_Disenyo_Pantalla
            End Get
        End Property

        Public ReadOnly Property FA_Disenyo_ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFA_Disenyo_Impresora
            End Get
        End Property

        Public ReadOnly Property FA_Disenyo_DiscoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFA_Disenyo_Disco
            End Get
        End Property

        Public ReadOnly Property FR_Disenyo_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFR_Disenyo_Pantalla
            End Get
        End Property

        Public ReadOnly Property FR_Disenyo_ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFR_Disenyo_Impresora
            End Get
        End Property

        Public ReadOnly Property FR_Disenyo_DiscoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFR_Disenyo_Disco
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ParamCintaDeControlRow
            Get
                Return CType(Me.Rows(index),ParamCintaDeControlRow)
            End Get
        End Property

        Public Event ParamCintaDeControlRowChanging As ParamCintaDeControlRowChangeEventHandler

        Public Event ParamCintaDeControlRowChanged As ParamCintaDeControlRowChangeEventHandler

        Public Event ParamCintaDeControlRowDeleting As ParamCintaDeControlRowChangeEventHandler

        Public Event ParamCintaDeControlRowDeleted As ParamCintaDeControlRowChangeEventHandler

        Public Overloads Sub AddParamCintaDeControlRow(ByVal row As ParamCintaDeControlRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddParamCintaDeControlRow(ByVal CodTerminal As Decimal, ByVal CodImpresora As Decimal, ByVal Directorio_Disco As String, ByVal TB_Disenyo_Pantalla As String, ByVal TB_Disenyo_Impresora As String, ByVal TB_Disenyo_Disco As String, ByVal TM_Disenyo_Pantalla As String, ByVal TM_Disenyo_Impresora As String, ByVal TM_Disenyo_Disco As String, ByVal FM_Disenyo_Pantalla As String, ByVal FM_Disenyo_Impresora As String, ByVal FM_Disenyo_Disco As String, ByVal FA_Disenyo_Pantalla As String, ByVal FA_Disenyo_Impresora As String, ByVal FA_Disenyo_Disco As String, ByVal FR_Disenyo_Pantalla As String, ByVal FR_Disenyo_Impresora As String, ByVal FR_Disenyo_Disco As String) As ParamCintaDeControlRow
            Dim rowParamCintaDeControlRow As ParamCintaDeControlRow = CType(Me.NewRow,ParamCintaDeControlRow)
            Dim columnValuesArray() As Object = New Object() {CodTerminal, CodImpresora, Directorio_Disco, TB_Disenyo_Pantalla, TB_Disenyo_Impresora, TB_Disenyo_Disco, TM_Disenyo_Pantalla, TM_Disenyo_Impresora, TM_Disenyo_Disco, FM_Disenyo_Pantalla, FM_Disenyo_Impresora, FM_Disenyo_Disco, FA_Disenyo_Pantalla, FA_Disenyo_Impresora, FA_Disenyo_Disco, FR_Disenyo_Pantalla, FR_Disenyo_Impresora, FR_Disenyo_Disco}
            rowParamCintaDeControlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParamCintaDeControlRow)
            Return rowParamCintaDeControlRow
        End Function

        Public Function FindByCodTerminal(ByVal CodTerminal As Decimal) As ParamCintaDeControlRow
            Return CType(Me.Rows.Find(New Object() {CodTerminal}),ParamCintaDeControlRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParamCintaDeControlDataTable = CType(MyBase.Clone,ParamCintaDeControlDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParamCintaDeControlDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodTerminal = MyBase.Columns("CodTerminal")
            Me.columnCodImpresora = MyBase.Columns("CodImpresora")
            Me.columnDirectorio_Disco = MyBase.Columns("Directorio_Disco")
            Me.columnTB_Disenyo_Pantalla = MyBase.Columns("TB_Disenyo_Pantalla")
            Me.columnTB_Disenyo_Impresora = MyBase.Columns("TB_Disenyo_Impresora")
            Me.columnTB_Disenyo_Disco = MyBase.Columns("TB_Disenyo_Disco")
            Me.columnTM_Disenyo_Pantalla = MyBase.Columns("TM_Disenyo_Pantalla")
            Me.columnTM_Disenyo_Impresora = MyBase.Columns("TM_Disenyo_Impresora")
            Me.columnTM_Disenyo_Disco = MyBase.Columns("TM_Disenyo_Disco")
            Me.columnFM_Disenyo_Pantalla = MyBase.Columns("FM_Disenyo_Pantalla")
            Me.columnFM_Disenyo_Impresora = MyBase.Columns("FM_Disenyo_Impresora")
            Me.columnFM_Disenyo_Disco = MyBase.Columns("FM_Disenyo_Disco")
            Me.columnFA_Disenyo_Pantalla = MyBase.Columns("FA_Disenyo_Pantalla")
            Me.columnFA_Disenyo_Impresora = MyBase.Columns("FA_Disenyo_Impresora")
            Me.columnFA_Disenyo_Disco = MyBase.Columns("FA_Disenyo_Disco")
            Me.columnFR_Disenyo_Pantalla = MyBase.Columns("FR_Disenyo_Pantalla")
            Me.columnFR_Disenyo_Impresora = MyBase.Columns("FR_Disenyo_Impresora")
            Me.columnFR_Disenyo_Disco = MyBase.Columns("FR_Disenyo_Disco")
        End Sub

        Private Sub InitClass()
            Me.columnCodTerminal = New Global.System.Data.DataColumn("CodTerminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodTerminal)
            Me.columnCodImpresora = New Global.System.Data.DataColumn("CodImpresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodImpresora)
            Me.columnDirectorio_Disco = New Global.System.Data.DataColumn("Directorio_Disco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorio_Disco)
            Me.columnTB_Disenyo_Pantalla = New Global.System.Data.DataColumn("TB_Disenyo_Pantalla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_Disenyo_Pantalla)
            Me.columnTB_Disenyo_Impresora = New Global.System.Data.DataColumn("TB_Disenyo_Impresora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_Disenyo_Impresora)
            Me.columnTB_Disenyo_Disco = New Global.System.Data.DataColumn("TB_Disenyo_Disco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTB_Disenyo_Disco)
            Me.columnTM_Disenyo_Pantalla = New Global.System.Data.DataColumn("TM_Disenyo_Pantalla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTM_Disenyo_Pantalla)
            Me.columnTM_Disenyo_Impresora = New Global.System.Data.DataColumn("TM_Disenyo_Impresora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTM_Disenyo_Impresora)
            Me.columnTM_Disenyo_Disco = New Global.System.Data.DataColumn("TM_Disenyo_Disco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTM_Disenyo_Disco)
            Me.columnFM_Disenyo_Pantalla = New Global.System.Data.DataColumn("FM_Disenyo_Pantalla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFM_Disenyo_Pantalla)
            Me.columnFM_Disenyo_Impresora = New Global.System.Data.DataColumn("FM_Disenyo_Impresora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFM_Disenyo_Impresora)
            Me.columnFM_Disenyo_Disco = New Global.System.Data.DataColumn("FM_Disenyo_Disco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFM_Disenyo_Disco)
            Me.columnFA_Disenyo_Pantalla = New Global.System.Data.DataColumn("FA_Disenyo_Pantalla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFA_Disenyo_Pantalla)
            Me.columnFA_Disenyo_Impresora = New Global.System.Data.DataColumn("FA_Disenyo_Impresora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFA_Disenyo_Impresora)
            Me.columnFA_Disenyo_Disco = New Global.System.Data.DataColumn("FA_Disenyo_Disco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFA_Disenyo_Disco)
            Me.columnFR_Disenyo_Pantalla = New Global.System.Data.DataColumn("FR_Disenyo_Pantalla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFR_Disenyo_Pantalla)
            Me.columnFR_Disenyo_Impresora = New Global.System.Data.DataColumn("FR_Disenyo_Impresora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFR_Disenyo_Impresora)
            Me.columnFR_Disenyo_Disco = New Global.System.Data.DataColumn("FR_Disenyo_Disco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFR_Disenyo_Disco)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodTerminal}, true))
            Me.columnCodTerminal.AllowDBNull = false
        End Sub

        Public Function NewParamCintaDeControlRow() As ParamCintaDeControlRow
            Return CType(Me.NewRow,ParamCintaDeControlRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParamCintaDeControlRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParamCintaDeControlRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ParamCintaDeControlRowChanged(Me, New ParamCintaDeControlRowChangeEvent(CType(e.Row,ParamCintaDeControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ParamCintaDeControlRowChanging(Me, New ParamCintaDeControlRowChangeEvent(CType(e.Row,ParamCintaDeControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ParamCintaDeControlRowDeleted(Me, New ParamCintaDeControlRowChangeEvent(CType(e.Row,ParamCintaDeControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ParamCintaDeControlRowDeleting(Me, New ParamCintaDeControlRowChangeEvent(CType(e.Row,ParamCintaDeControlRow), e.Action))
        End Sub

        Public Sub RemoveParamCintaDeControlRow(ByVal row As ParamCintaDeControlRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ParamCintaDeControlRow
        Inherits Global.System.Data.DataRow

        Private tableParamCintaDeControl As ParamCintaDeControlDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParamCintaDeControl = CType(Me.Table,ParamCintaDeControlDataTable)
        End Sub

        Public Property CodImpresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableParamCintaDeControl.CodImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodImpresora' in table 'ParamCintaDeControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParamCintaDeControl.CodImpresoraColumn) = value
            End Set
        End Property
    End Class

    Public Class ParamCintaDeControlRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ParamCintaDeControlRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ParamCintaDeControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ParamCintaDeControlRow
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
