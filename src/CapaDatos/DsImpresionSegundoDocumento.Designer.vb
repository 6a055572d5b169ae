Option Strict Off
Option Explicit On

' Typed DataSet DsImpresionSegundoDocumento: the second document printed after a sale (its
' switch, minimum amount, hours, bar and table designs and comments), in the designer's shape
' from App's form bindings.

Partial Public Class DsImpresionSegundoDocumento
    Inherits Global.System.Data.DataSet

    Private tableConfiguracion As ConfiguracionDataTable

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
    Public ReadOnly Property Configuracion() As ConfiguracionDataTable
        Get
            Return Me.tableConfiguracion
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
        Dim cln As DsImpresionSegundoDocumento = CType(MyBase.Clone,DsImpresionSegundoDocumento)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfiguracion = CType(MyBase.Tables("Configuracion"),ConfiguracionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfiguracion) Is Nothing) Then
                Me.tableConfiguracion.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsImpresionSegundoDocumento"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImpresionSegundoDocumento.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfiguracion = New ConfiguracionDataTable()
        MyBase.Tables.Add(Me.tableConfiguracion)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ConfiguracionRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfiguracionRowChangeEvent)

    Partial Public Class ConfiguracionDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConfiguracionRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivar As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnHoraIni As Global.System.Data.DataColumn

        Private columnHoraFin As Global.System.Data.DataColumn

        Private columnDiseno_TB As Global.System.Data.DataColumn

        Private columnDiseno_TM As Global.System.Data.DataColumn

        Private columnComentario_1 As Global.System.Data.DataColumn

        Private columnComentario_2 As Global.System.Data.DataColumn

        Private columnComentario_3 As Global.System.Data.DataColumn

        Private columnComentario_4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Configuracion"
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

        Public ReadOnly Property ActivarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property HoraIniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraIni
            End Get
        End Property

        Public ReadOnly Property HoraFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFin
            End Get
        End Property

        Public ReadOnly Property Diseno_TBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_TB
            End Get
        End Property

        Public ReadOnly Property Diseno_TMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_TM
            End Get
        End Property

        Public ReadOnly Property Comentario_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_1
            End Get
        End Property

        Public ReadOnly Property Comentario_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_2
            End Get
        End Property

        Public ReadOnly Property Comentario_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_3
            End Get
        End Property

        Public ReadOnly Property Comentario_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfiguracionRow
            Get
                Return CType(Me.Rows(index),ConfiguracionRow)
            End Get
        End Property

        Public Event ConfiguracionRowChanging As ConfiguracionRowChangeEventHandler

        Public Event ConfiguracionRowChanged As ConfiguracionRowChangeEventHandler

        Public Event ConfiguracionRowDeleting As ConfiguracionRowChangeEventHandler

        Public Event ConfiguracionRowDeleted As ConfiguracionRowChangeEventHandler

        Public Overloads Sub AddConfiguracionRow(ByVal row As ConfiguracionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfiguracionRow(ByVal Codigo As Decimal, ByVal Activar As Boolean, ByVal Importe As Decimal, ByVal HoraIni As Date, ByVal HoraFin As Date, ByVal Diseno_TB As String, ByVal Diseno_TM As String, ByVal Comentario_1 As String, ByVal Comentario_2 As String, ByVal Comentario_3 As String, ByVal Comentario_4 As String) As ConfiguracionRow
            Dim rowConfiguracionRow As ConfiguracionRow = CType(Me.NewRow,ConfiguracionRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Activar, Importe, HoraIni, HoraFin, Diseno_TB, Diseno_TM, Comentario_1, Comentario_2, Comentario_3, Comentario_4}
            rowConfiguracionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfiguracionRow)
            Return rowConfiguracionRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ConfiguracionRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConfiguracionRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfiguracionDataTable = CType(MyBase.Clone,ConfiguracionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfiguracionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivar = MyBase.Columns("Activar")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnHoraIni = MyBase.Columns("HoraIni")
            Me.columnHoraFin = MyBase.Columns("HoraFin")
            Me.columnDiseno_TB = MyBase.Columns("Diseno_TB")
            Me.columnDiseno_TM = MyBase.Columns("Diseno_TM")
            Me.columnComentario_1 = MyBase.Columns("Comentario_1")
            Me.columnComentario_2 = MyBase.Columns("Comentario_2")
            Me.columnComentario_3 = MyBase.Columns("Comentario_3")
            Me.columnComentario_4 = MyBase.Columns("Comentario_4")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivar = New Global.System.Data.DataColumn("Activar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnHoraIni = New Global.System.Data.DataColumn("HoraIni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraIni)
            Me.columnHoraFin = New Global.System.Data.DataColumn("HoraFin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraFin)
            Me.columnDiseno_TB = New Global.System.Data.DataColumn("Diseno_TB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_TB)
            Me.columnDiseno_TM = New Global.System.Data.DataColumn("Diseno_TM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno_TM)
            Me.columnComentario_1 = New Global.System.Data.DataColumn("Comentario_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_1)
            Me.columnComentario_2 = New Global.System.Data.DataColumn("Comentario_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_2)
            Me.columnComentario_3 = New Global.System.Data.DataColumn("Comentario_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_3)
            Me.columnComentario_4 = New Global.System.Data.DataColumn("Comentario_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfiguracionRow() As ConfiguracionRow
            Return CType(Me.NewRow,ConfiguracionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfiguracionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfiguracionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConfiguracionRowChanged(Me, New ConfiguracionRowChangeEvent(CType(e.Row,ConfiguracionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConfiguracionRowChanging(Me, New ConfiguracionRowChangeEvent(CType(e.Row,ConfiguracionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConfiguracionRowDeleted(Me, New ConfiguracionRowChangeEvent(CType(e.Row,ConfiguracionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConfiguracionRowDeleting(Me, New ConfiguracionRowChangeEvent(CType(e.Row,ConfiguracionRow), e.Action))
        End Sub

        Public Sub RemoveConfiguracionRow(ByVal row As ConfiguracionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ConfiguracionRow
        Inherits Global.System.Data.DataRow

        Private tableConfiguracion As ConfiguracionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfiguracion = CType(Me.Table,ConfiguracionDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.CodigoColumn) = value
            End Set
        End Property

        Public Property Activar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.ActivarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.ActivarColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.ImporteColumn) = value
            End Set
        End Property

        Public Property HoraIni() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.HoraIniColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraIni' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.HoraIniColumn) = value
            End Set
        End Property

        Public Property HoraFin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.HoraFinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraFin' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.HoraFinColumn) = value
            End Set
        End Property

        Public Property Diseno_TB() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.Diseno_TBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_TB' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.Diseno_TBColumn) = value
            End Set
        End Property

        Public Property Diseno_TM() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.Diseno_TMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_TM' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.Diseno_TMColumn) = value
            End Set
        End Property

        Public Property Comentario_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.Comentario_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_1' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.Comentario_1Column) = value
            End Set
        End Property

        Public Property Comentario_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.Comentario_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_2' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.Comentario_2Column) = value
            End Set
        End Property

        Public Property Comentario_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.Comentario_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_3' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.Comentario_3Column) = value
            End Set
        End Property

        Public Property Comentario_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfiguracion.Comentario_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_4' in table 'Configuracion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfiguracion.Comentario_4Column) = value
            End Set
        End Property

        Public Function IsActivarNull() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.ActivarColumn)
        End Function

        Public Sub SetActivarNull()
            Me(Me.tableConfiguracion.ActivarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableConfiguracion.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHoraIniNull() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.HoraIniColumn)
        End Function

        Public Sub SetHoraIniNull()
            Me(Me.tableConfiguracion.HoraIniColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHoraFinNull() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.HoraFinColumn)
        End Function

        Public Sub SetHoraFinNull()
            Me(Me.tableConfiguracion.HoraFinColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiseno_TBNull() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.Diseno_TBColumn)
        End Function

        Public Sub SetDiseno_TBNull()
            Me(Me.tableConfiguracion.Diseno_TBColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiseno_TMNull() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.Diseno_TMColumn)
        End Function

        Public Sub SetDiseno_TMNull()
            Me(Me.tableConfiguracion.Diseno_TMColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_1Null() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.Comentario_1Column)
        End Function

        Public Sub SetComentario_1Null()
            Me(Me.tableConfiguracion.Comentario_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_2Null() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.Comentario_2Column)
        End Function

        Public Sub SetComentario_2Null()
            Me(Me.tableConfiguracion.Comentario_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_3Null() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.Comentario_3Column)
        End Function

        Public Sub SetComentario_3Null()
            Me(Me.tableConfiguracion.Comentario_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComentario_4Null() As Boolean
            Return Me.IsNull(Me.tableConfiguracion.Comentario_4Column)
        End Function

        Public Sub SetComentario_4Null()
            Me(Me.tableConfiguracion.Comentario_4Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class ConfiguracionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ConfiguracionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ConfiguracionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ConfiguracionRow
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
