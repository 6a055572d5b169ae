Option Strict Off
Option Explicit On

' Typed DataSet DsRapportPDF: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsRapportPDF
    Inherits Global.System.Data.DataSet

    Private tableRapportEnviosPDF As RapportEnviosPDFDataTable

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
    Public ReadOnly Property RapportEnviosPDF() As RapportEnviosPDFDataTable
        Get
            Return Me.tableRapportEnviosPDF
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
        Dim cln As DsRapportPDF = CType(MyBase.Clone,DsRapportPDF)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRapportEnviosPDF = CType(MyBase.Tables("RapportEnviosPDF"),RapportEnviosPDFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRapportEnviosPDF) Is Nothing) Then
                Me.tableRapportEnviosPDF.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsRapportPDF"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRapportPDF.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRapportEnviosPDF = New RapportEnviosPDFDataTable()
        MyBase.Tables.Add(Me.tableRapportEnviosPDF)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub RapportEnviosPDFRowChangeEventHandler(ByVal sender As Object, ByVal e As RapportEnviosPDFRowChangeEvent)

    Partial Public Class RapportEnviosPDFDataTable
        Inherits Global.System.Data.TypedTableBase(Of RapportEnviosPDFRow)

        Private columnFechaSistema As Global.System.Data.DataColumn

        Private columnCod_Terminal As Global.System.Data.DataColumn

        Private columnCliente As Global.System.Data.DataColumn

        Private columnNombre_Comercial As Global.System.Data.DataColumn

        Private columnEmail_Origen As Global.System.Data.DataColumn

        Private columnEmail_Destino As Global.System.Data.DataColumn

        Private columnAsunto As Global.System.Data.DataColumn

        Private columnFichero_Adjunto As Global.System.Data.DataColumn

        Private columnEnviado As Global.System.Data.DataColumn

        Private columnMsgErrorEnEnvio As Global.System.Data.DataColumn

        Private columnidDocumento As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RapportEnviosPDF"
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

        Public ReadOnly Property FechaSistemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSistema
            End Get
        End Property

        Public ReadOnly Property Cod_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Terminal
            End Get
        End Property

        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Comercial
            End Get
        End Property

        Public ReadOnly Property Email_OrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Origen
            End Get
        End Property

        Public ReadOnly Property Email_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Destino
            End Get
        End Property

        Public ReadOnly Property AsuntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsunto
            End Get
        End Property

        Public ReadOnly Property Fichero_AdjuntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFichero_Adjunto
            End Get
        End Property

        Public ReadOnly Property EnviadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviado
            End Get
        End Property

        Public ReadOnly Property MsgErrorEnEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgErrorEnEnvio
            End Get
        End Property

        Public ReadOnly Property idDocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidDocumento
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RapportEnviosPDFRow
            Get
                Return CType(Me.Rows(index),RapportEnviosPDFRow)
            End Get
        End Property

        Public Event RapportEnviosPDFRowChanging As RapportEnviosPDFRowChangeEventHandler

        Public Event RapportEnviosPDFRowChanged As RapportEnviosPDFRowChangeEventHandler

        Public Event RapportEnviosPDFRowDeleting As RapportEnviosPDFRowChangeEventHandler

        Public Event RapportEnviosPDFRowDeleted As RapportEnviosPDFRowChangeEventHandler

        Public Overloads Sub AddRapportEnviosPDFRow(ByVal row As RapportEnviosPDFRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddRapportEnviosPDFRow(ByVal FechaSistema As Date, ByVal Cod_Terminal As Decimal, ByVal Cliente As Decimal, ByVal Nombre_Comercial As String, ByVal Email_Origen As String, ByVal Email_Destino As String, ByVal Asunto As String, ByVal Fichero_Adjunto As String, ByVal Enviado As Boolean, ByVal MsgErrorEnEnvio As String, ByVal idDocumento As String) As RapportEnviosPDFRow
            Dim rowRapportEnviosPDFRow As RapportEnviosPDFRow = CType(Me.NewRow,RapportEnviosPDFRow)
            Dim columnValuesArray() As Object = New Object() {FechaSistema, Cod_Terminal, Cliente, Nombre_Comercial, Email_Origen, Email_Destino, Asunto, Fichero_Adjunto, Enviado, MsgErrorEnEnvio, idDocumento}
            rowRapportEnviosPDFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRapportEnviosPDFRow)
            Return rowRapportEnviosPDFRow
        End Function

        Public Function FindByCod_TerminalFechaSistema(ByVal Cod_Terminal As Decimal, ByVal FechaSistema As Date) As RapportEnviosPDFRow
            Return CType(Me.Rows.Find(New Object() {Cod_Terminal, FechaSistema}),RapportEnviosPDFRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RapportEnviosPDFDataTable = CType(MyBase.Clone,RapportEnviosPDFDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RapportEnviosPDFDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFechaSistema = MyBase.Columns("FechaSistema")
            Me.columnCod_Terminal = MyBase.Columns("Cod_Terminal")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnNombre_Comercial = MyBase.Columns("Nombre_Comercial")
            Me.columnEmail_Origen = MyBase.Columns("Email_Origen")
            Me.columnEmail_Destino = MyBase.Columns("Email_Destino")
            Me.columnAsunto = MyBase.Columns("Asunto")
            Me.columnFichero_Adjunto = MyBase.Columns("Fichero_Adjunto")
            Me.columnEnviado = MyBase.Columns("Enviado")
            Me.columnMsgErrorEnEnvio = MyBase.Columns("MsgErrorEnEnvio")
            Me.columnidDocumento = MyBase.Columns("idDocumento")
        End Sub

        Private Sub InitClass()
            Me.columnFechaSistema = New Global.System.Data.DataColumn("FechaSistema", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSistema)
            Me.columnCod_Terminal = New Global.System.Data.DataColumn("Cod_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Terminal)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnNombre_Comercial = New Global.System.Data.DataColumn("Nombre_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Comercial)
            Me.columnEmail_Origen = New Global.System.Data.DataColumn("Email_Origen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Origen)
            Me.columnEmail_Destino = New Global.System.Data.DataColumn("Email_Destino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Destino)
            Me.columnAsunto = New Global.System.Data.DataColumn("Asunto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsunto)
            Me.columnFichero_Adjunto = New Global.System.Data.DataColumn("Fichero_Adjunto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFichero_Adjunto)
            Me.columnEnviado = New Global.System.Data.DataColumn("Enviado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviado)
            Me.columnMsgErrorEnEnvio = New Global.System.Data.DataColumn("MsgErrorEnEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgErrorEnEnvio)
            Me.columnidDocumento = New Global.System.Data.DataColumn("idDocumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDocumento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod_Terminal, Me.columnFechaSistema}, true))
            Me.columnCod_Terminal.AllowDBNull = false
            Me.columnFechaSistema.AllowDBNull = false
        End Sub

        Public Function NewRapportEnviosPDFRow() As RapportEnviosPDFRow
            Return CType(Me.NewRow,RapportEnviosPDFRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RapportEnviosPDFRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RapportEnviosPDFRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RapportEnviosPDFRowChanged(Me, New RapportEnviosPDFRowChangeEvent(CType(e.Row,RapportEnviosPDFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RapportEnviosPDFRowChanging(Me, New RapportEnviosPDFRowChangeEvent(CType(e.Row,RapportEnviosPDFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RapportEnviosPDFRowDeleted(Me, New RapportEnviosPDFRowChangeEvent(CType(e.Row,RapportEnviosPDFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RapportEnviosPDFRowDeleting(Me, New RapportEnviosPDFRowChangeEvent(CType(e.Row,RapportEnviosPDFRow), e.Action))
        End Sub

        Public Sub RemoveRapportEnviosPDFRow(ByVal row As RapportEnviosPDFRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RapportEnviosPDFRow
        Inherits Global.System.Data.DataRow

        Private tableRapportEnviosPDF As RapportEnviosPDFDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRapportEnviosPDF = CType(Me.Table,RapportEnviosPDFDataTable)
        End Sub

        Public Property Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRapportEnviosPDF.ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente' in table 'RapportEnviosPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportEnviosPDF.ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableRapportEnviosPDF.Nombre_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Comercial' in table 'RapportEnviosPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportEnviosPDF.Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Asunto() As String
            Get
                Try 
                    Return CType(Me(Me.tableRapportEnviosPDF.AsuntoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Asunto' in table 'RapportEnviosPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportEnviosPDF.AsuntoColumn) = value
            End Set
        End Property

        Public Property Enviado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRapportEnviosPDF.EnviadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviado' in table 'RapportEnviosPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportEnviosPDF.EnviadoColumn) = value
            End Set
        End Property
    End Class

    Public Class RapportEnviosPDFRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As RapportEnviosPDFRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As RapportEnviosPDFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As RapportEnviosPDFRow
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
