Option Strict Off
Option Explicit On

' The typed DataSet DsConfigHuella: the fingerprint reader settings, as FingerprintConfigForm binds them.
Partial Public Class DsConfigHuella
    Inherits Global.System.Data.DataSet

    Private tableConfig_Huella As Config_HuellaDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_Huella() As Config_HuellaDataTable
        Get
            Return Me.tableConfig_Huella
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigHuella = CType(MyBase.Clone,DsConfigHuella)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Huella = CType(MyBase.Tables("Config_Huella"),Config_HuellaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Huella) Is Nothing) Then
                Me.tableConfig_Huella.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigHuella"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigHuella.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Huella = New Config_HuellaDataTable()
        MyBase.Tables.Add(Me.tableConfig_Huella)
    End Sub

    Public Delegate Sub Config_HuellaRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_HuellaRowChangeEvent)

    Partial Public Class Config_HuellaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_HuellaRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnTipo_Dispositivo As Global.System.Data.DataColumn
        Private columnActivar_Huella As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Huella"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Tipo_DispositivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Dispositivo
            End Get
        End Property

        Public ReadOnly Property Activar_HuellaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Huella
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_HuellaRow
            Get
                Return CType(Me.Rows(index),Config_HuellaRow)
            End Get
        End Property

        Public Event Config_HuellaRowChanging As Config_HuellaRowChangeEventHandler

        Public Event Config_HuellaRowChanged As Config_HuellaRowChangeEventHandler

        Public Event Config_HuellaRowDeleting As Config_HuellaRowChangeEventHandler

        Public Event Config_HuellaRowDeleted As Config_HuellaRowChangeEventHandler

        Public Overloads Sub AddConfig_HuellaRow(ByVal row As Config_HuellaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_HuellaRow(ByVal Codigo As Decimal, ByVal Tipo_Dispositivo As Decimal, ByVal Activar_Huella As Boolean) As Config_HuellaRow
            Dim rowConfig_HuellaRow As Config_HuellaRow = CType(Me.NewRow,Config_HuellaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Tipo_Dispositivo, Activar_Huella}
            rowConfig_HuellaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_HuellaRow)
            Return rowConfig_HuellaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_HuellaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_HuellaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_HuellaDataTable = CType(MyBase.Clone,Config_HuellaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_HuellaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTipo_Dispositivo = MyBase.Columns("Tipo_Dispositivo")
            Me.columnActivar_Huella = MyBase.Columns("Activar_Huella")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTipo_Dispositivo = New Global.System.Data.DataColumn("Tipo_Dispositivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Dispositivo)
            Me.columnActivar_Huella = New Global.System.Data.DataColumn("Activar_Huella", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Huella)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_HuellaRow() As Config_HuellaRow
            Return CType(Me.NewRow,Config_HuellaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_HuellaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_HuellaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_HuellaRowChanged(Me, New Config_HuellaRowChangeEvent(CType(e.Row,Config_HuellaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_HuellaRowChanging(Me, New Config_HuellaRowChangeEvent(CType(e.Row,Config_HuellaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_HuellaRowDeleted(Me, New Config_HuellaRowChangeEvent(CType(e.Row,Config_HuellaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_HuellaRowDeleting(Me, New Config_HuellaRowChangeEvent(CType(e.Row,Config_HuellaRow), e.Action))
        End Sub

        Public Sub RemoveConfig_HuellaRow(ByVal row As Config_HuellaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_HuellaRow
        Inherits Global.System.Data.DataRow
        Private tableConfig_Huella As Config_HuellaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Huella = CType(Me.Table,Config_HuellaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Huella.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Huella' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Huella.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Huella.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableConfig_Huella.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tipo_Dispositivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Huella.Tipo_DispositivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Dispositivo' in table 'Config_Huella' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Huella.Tipo_DispositivoColumn) = value
            End Set
        End Property

        Public Function IsTipo_DispositivoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Huella.Tipo_DispositivoColumn)
        End Function

        Public Sub SetTipo_DispositivoNull()
            Me(Me.tableConfig_Huella.Tipo_DispositivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Activar_Huella() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Huella.Activar_HuellaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Huella' in table 'Config_Huella' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Huella.Activar_HuellaColumn) = value
            End Set
        End Property

        Public Function IsActivar_HuellaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_Huella.Activar_HuellaColumn)
        End Function

        Public Sub SetActivar_HuellaNull()
            Me(Me.tableConfig_Huella.Activar_HuellaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Config_HuellaRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Config_HuellaRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_HuellaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_HuellaRow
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
