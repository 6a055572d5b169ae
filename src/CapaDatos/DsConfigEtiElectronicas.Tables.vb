Option Strict Off
Option Explicit On

' The typed DataSet DsConfigEtiElectronicas: the electronic shelf label platform settings, as
' ElectronicLabelConfigForm binds them.
Partial Public Class DsConfigEtiElectronicas
    Inherits Global.System.Data.DataSet

    Private tableConfigEtielectronicas As ConfigEtielectronicasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConfigEtielectronicas() As ConfigEtielectronicasDataTable
        Get
            Return Me.tableConfigEtielectronicas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigEtiElectronicas = CType(MyBase.Clone,DsConfigEtiElectronicas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfigEtielectronicas = CType(MyBase.Tables("ConfigEtielectronicas"),ConfigEtielectronicasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfigEtielectronicas) Is Nothing) Then
                Me.tableConfigEtielectronicas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigEtiElectronicas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigEtiElectronicas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfigEtielectronicas = New ConfigEtielectronicasDataTable()
        MyBase.Tables.Add(Me.tableConfigEtielectronicas)
    End Sub

    Public Delegate Sub ConfigEtielectronicasRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigEtielectronicasRowChangeEvent)

    Partial Public Class ConfigEtielectronicasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConfigEtielectronicasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnActivar_Logs As Global.System.Data.DataColumn
        Private columnCodigo_Tienda As Global.System.Data.DataColumn
        Private columnPassword_Tienda As Global.System.Data.DataColumn
        Private columnId_Aplicacion As Global.System.Data.DataColumn
        Private columnCodigo_Merchant As Global.System.Data.DataColumn
        Private columnPassword_Plataforma As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ConfigEtielectronicas"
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

        Public ReadOnly Property Activar_LogsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Logs
            End Get
        End Property

        Public ReadOnly Property Codigo_TiendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Tienda
            End Get
        End Property

        Public ReadOnly Property Password_TiendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword_Tienda
            End Get
        End Property

        Public ReadOnly Property Id_AplicacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Aplicacion
            End Get
        End Property

        Public ReadOnly Property Codigo_MerchantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Merchant
            End Get
        End Property

        Public ReadOnly Property Password_PlataformaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword_Plataforma
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfigEtielectronicasRow
            Get
                Return CType(Me.Rows(index),ConfigEtielectronicasRow)
            End Get
        End Property

        Public Event ConfigEtielectronicasRowChanging As ConfigEtielectronicasRowChangeEventHandler

        Public Event ConfigEtielectronicasRowChanged As ConfigEtielectronicasRowChangeEventHandler

        Public Event ConfigEtielectronicasRowDeleting As ConfigEtielectronicasRowChangeEventHandler

        Public Event ConfigEtielectronicasRowDeleted As ConfigEtielectronicasRowChangeEventHandler

        Public Overloads Sub AddConfigEtielectronicasRow(ByVal row As ConfigEtielectronicasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfigEtielectronicasRow(ByVal Codigo As Decimal, ByVal Activar_Logs As Boolean, ByVal Codigo_Tienda As String, ByVal Password_Tienda As String, ByVal Id_Aplicacion As String, ByVal Codigo_Merchant As String, ByVal Password_Plataforma As String) As ConfigEtielectronicasRow
            Dim rowConfigEtielectronicasRow As ConfigEtielectronicasRow = CType(Me.NewRow,ConfigEtielectronicasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Activar_Logs, Codigo_Tienda, Password_Tienda, Id_Aplicacion, Codigo_Merchant, Password_Plataforma}
            rowConfigEtielectronicasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfigEtielectronicasRow)
            Return rowConfigEtielectronicasRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ConfigEtielectronicasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ConfigEtielectronicasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfigEtielectronicasDataTable = CType(MyBase.Clone,ConfigEtielectronicasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfigEtielectronicasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivar_Logs = MyBase.Columns("Activar_Logs")
            Me.columnCodigo_Tienda = MyBase.Columns("Codigo_Tienda")
            Me.columnPassword_Tienda = MyBase.Columns("Password_Tienda")
            Me.columnId_Aplicacion = MyBase.Columns("Id_Aplicacion")
            Me.columnCodigo_Merchant = MyBase.Columns("Codigo_Merchant")
            Me.columnPassword_Plataforma = MyBase.Columns("Password_Plataforma")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivar_Logs = New Global.System.Data.DataColumn("Activar_Logs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Logs)
            Me.columnCodigo_Tienda = New Global.System.Data.DataColumn("Codigo_Tienda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Tienda)
            Me.columnPassword_Tienda = New Global.System.Data.DataColumn("Password_Tienda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword_Tienda)
            Me.columnId_Aplicacion = New Global.System.Data.DataColumn("Id_Aplicacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Aplicacion)
            Me.columnCodigo_Merchant = New Global.System.Data.DataColumn("Codigo_Merchant", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Merchant)
            Me.columnPassword_Plataforma = New Global.System.Data.DataColumn("Password_Plataforma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword_Plataforma)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfigEtielectronicasRow() As ConfigEtielectronicasRow
            Return CType(Me.NewRow,ConfigEtielectronicasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfigEtielectronicasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfigEtielectronicasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConfigEtielectronicasRowChanged(Me, New ConfigEtielectronicasRowChangeEvent(CType(e.Row,ConfigEtielectronicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConfigEtielectronicasRowChanging(Me, New ConfigEtielectronicasRowChangeEvent(CType(e.Row,ConfigEtielectronicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConfigEtielectronicasRowDeleted(Me, New ConfigEtielectronicasRowChangeEvent(CType(e.Row,ConfigEtielectronicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConfigEtielectronicasRowDeleting(Me, New ConfigEtielectronicasRowChangeEvent(CType(e.Row,ConfigEtielectronicasRow), e.Action))
        End Sub

        Public Sub RemoveConfigEtielectronicasRow(ByVal row As ConfigEtielectronicasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ConfigEtielectronicasRow
        Inherits Global.System.Data.DataRow
        Private tableConfigEtielectronicas As ConfigEtielectronicasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfigEtielectronicas = CType(Me.Table,ConfigEtielectronicasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfigEtielectronicas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ConfigEtielectronicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigEtielectronicas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableConfigEtielectronicas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableConfigEtielectronicas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Activar_Logs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfigEtielectronicas.Activar_LogsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Logs' in table 'ConfigEtielectronicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigEtielectronicas.Activar_LogsColumn) = value
            End Set
        End Property

        Public Function IsActivar_LogsNull() As Boolean
            Return Me.IsNull(Me.tableConfigEtielectronicas.Activar_LogsColumn)
        End Function

        Public Sub SetActivar_LogsNull()
            Me(Me.tableConfigEtielectronicas.Activar_LogsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Tienda() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigEtielectronicas.Codigo_TiendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Tienda' in table 'ConfigEtielectronicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigEtielectronicas.Codigo_TiendaColumn) = value
            End Set
        End Property

        Public Function IsCodigo_TiendaNull() As Boolean
            Return Me.IsNull(Me.tableConfigEtielectronicas.Codigo_TiendaColumn)
        End Function

        Public Sub SetCodigo_TiendaNull()
            Me(Me.tableConfigEtielectronicas.Codigo_TiendaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Password_Tienda() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigEtielectronicas.Password_TiendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password_Tienda' in table 'ConfigEtielectronicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigEtielectronicas.Password_TiendaColumn) = value
            End Set
        End Property

        Public Function IsPassword_TiendaNull() As Boolean
            Return Me.IsNull(Me.tableConfigEtielectronicas.Password_TiendaColumn)
        End Function

        Public Sub SetPassword_TiendaNull()
            Me(Me.tableConfigEtielectronicas.Password_TiendaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Id_Aplicacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigEtielectronicas.Id_AplicacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id_Aplicacion' in table 'ConfigEtielectronicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigEtielectronicas.Id_AplicacionColumn) = value
            End Set
        End Property

        Public Function IsId_AplicacionNull() As Boolean
            Return Me.IsNull(Me.tableConfigEtielectronicas.Id_AplicacionColumn)
        End Function

        Public Sub SetId_AplicacionNull()
            Me(Me.tableConfigEtielectronicas.Id_AplicacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Merchant() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigEtielectronicas.Codigo_MerchantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Merchant' in table 'ConfigEtielectronicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigEtielectronicas.Codigo_MerchantColumn) = value
            End Set
        End Property

        Public Function IsCodigo_MerchantNull() As Boolean
            Return Me.IsNull(Me.tableConfigEtielectronicas.Codigo_MerchantColumn)
        End Function

        Public Sub SetCodigo_MerchantNull()
            Me(Me.tableConfigEtielectronicas.Codigo_MerchantColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Password_Plataforma() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigEtielectronicas.Password_PlataformaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password_Plataforma' in table 'ConfigEtielectronicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigEtielectronicas.Password_PlataformaColumn) = value
            End Set
        End Property

        Public Function IsPassword_PlataformaNull() As Boolean
            Return Me.IsNull(Me.tableConfigEtielectronicas.Password_PlataformaColumn)
        End Function

        Public Sub SetPassword_PlataformaNull()
            Me(Me.tableConfigEtielectronicas.Password_PlataformaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class ConfigEtielectronicasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ConfigEtielectronicasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ConfigEtielectronicasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ConfigEtielectronicasRow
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
