Option Strict Off
Option Explicit On

' The typed DataSet DsComuOfflineCAT: the offline terminals and the SQL Server each one sends to, as
' OfflineTerminalSendForm binds them.
Partial Public Class DsComuOfflineCAT
    Inherits Global.System.Data.DataSet

    Private tableTermOfflineCAT As TermOfflineCATDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TermOfflineCAT() As TermOfflineCATDataTable
        Get
            Return Me.tableTermOfflineCAT
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsComuOfflineCAT = CType(MyBase.Clone,DsComuOfflineCAT)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTermOfflineCAT = CType(MyBase.Tables("TermOfflineCAT"),TermOfflineCATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTermOfflineCAT) Is Nothing) Then
                Me.tableTermOfflineCAT.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsComuOfflineCAT"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsComuOfflineCAT.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTermOfflineCAT = New TermOfflineCATDataTable()
        MyBase.Tables.Add(Me.tableTermOfflineCAT)
    End Sub

    Public Delegate Sub TermOfflineCATRowChangeEventHandler(ByVal sender As Object, ByVal e As TermOfflineCATRowChangeEvent)

    Partial Public Class TermOfflineCATDataTable
        Inherits Global.System.Data.TypedTableBase(Of TermOfflineCATRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnServidorSQLCAT As Global.System.Data.DataColumn
        Private columnInstanciaSQLCAT As Global.System.Data.DataColumn
        Private columnUsuarioCAT As Global.System.Data.DataColumn
        Private columnPasswordCAT As Global.System.Data.DataColumn
        Private columnPuertoSQLCAT As Global.System.Data.DataColumn
        Private columnTipoConexionSQLCAT As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TermOfflineCAT"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ServidorSQLCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorSQLCAT
            End Get
        End Property

        Public ReadOnly Property InstanciaSQLCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanciaSQLCAT
            End Get
        End Property

        Public ReadOnly Property UsuarioCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioCAT
            End Get
        End Property

        Public ReadOnly Property PasswordCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordCAT
            End Get
        End Property

        Public ReadOnly Property PuertoSQLCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoSQLCAT
            End Get
        End Property

        Public ReadOnly Property TipoConexionSQLCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConexionSQLCAT
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TermOfflineCATRow
            Get
                Return CType(Me.Rows(index),TermOfflineCATRow)
            End Get
        End Property

        Public Event TermOfflineCATRowChanging As TermOfflineCATRowChangeEventHandler

        Public Event TermOfflineCATRowChanged As TermOfflineCATRowChangeEventHandler

        Public Event TermOfflineCATRowDeleting As TermOfflineCATRowChangeEventHandler

        Public Event TermOfflineCATRowDeleted As TermOfflineCATRowChangeEventHandler

        Public Overloads Sub AddTermOfflineCATRow(ByVal row As TermOfflineCATRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTermOfflineCATRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal ServidorSQLCAT As String, ByVal InstanciaSQLCAT As String, ByVal UsuarioCAT As String, ByVal PasswordCAT As String, ByVal PuertoSQLCAT As Decimal, ByVal TipoConexionSQLCAT As Decimal) As TermOfflineCATRow
            Dim rowTermOfflineCATRow As TermOfflineCATRow = CType(Me.NewRow,TermOfflineCATRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, ServidorSQLCAT, InstanciaSQLCAT, UsuarioCAT, PasswordCAT, PuertoSQLCAT, TipoConexionSQLCAT}
            rowTermOfflineCATRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTermOfflineCATRow)
            Return rowTermOfflineCATRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As TermOfflineCATRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TermOfflineCATRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TermOfflineCATDataTable = CType(MyBase.Clone,TermOfflineCATDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TermOfflineCATDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnServidorSQLCAT = MyBase.Columns("ServidorSQLCAT")
            Me.columnInstanciaSQLCAT = MyBase.Columns("InstanciaSQLCAT")
            Me.columnUsuarioCAT = MyBase.Columns("UsuarioCAT")
            Me.columnPasswordCAT = MyBase.Columns("PasswordCAT")
            Me.columnPuertoSQLCAT = MyBase.Columns("PuertoSQLCAT")
            Me.columnTipoConexionSQLCAT = MyBase.Columns("TipoConexionSQLCAT")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnServidorSQLCAT = New Global.System.Data.DataColumn("ServidorSQLCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidorSQLCAT)
            Me.columnInstanciaSQLCAT = New Global.System.Data.DataColumn("InstanciaSQLCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstanciaSQLCAT)
            Me.columnUsuarioCAT = New Global.System.Data.DataColumn("UsuarioCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioCAT)
            Me.columnPasswordCAT = New Global.System.Data.DataColumn("PasswordCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordCAT)
            Me.columnPuertoSQLCAT = New Global.System.Data.DataColumn("PuertoSQLCAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoSQLCAT)
            Me.columnTipoConexionSQLCAT = New Global.System.Data.DataColumn("TipoConexionSQLCAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoConexionSQLCAT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewTermOfflineCATRow() As TermOfflineCATRow
            Return CType(Me.NewRow,TermOfflineCATRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TermOfflineCATRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TermOfflineCATRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TermOfflineCATRowChanged(Me, New TermOfflineCATRowChangeEvent(CType(e.Row,TermOfflineCATRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TermOfflineCATRowChanging(Me, New TermOfflineCATRowChangeEvent(CType(e.Row,TermOfflineCATRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TermOfflineCATRowDeleted(Me, New TermOfflineCATRowChangeEvent(CType(e.Row,TermOfflineCATRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TermOfflineCATRowDeleting(Me, New TermOfflineCATRowChangeEvent(CType(e.Row,TermOfflineCATRow), e.Action))
        End Sub

        Public Sub RemoveTermOfflineCATRow(ByVal row As TermOfflineCATRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TermOfflineCATRow
        Inherits Global.System.Data.DataRow
        Private tableTermOfflineCAT As TermOfflineCATDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTermOfflineCAT = CType(Me.Table,TermOfflineCATDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTermOfflineCAT.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TermOfflineCAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermOfflineCAT.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTermOfflineCAT.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableTermOfflineCAT.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTermOfflineCAT.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'TermOfflineCAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermOfflineCAT.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTermOfflineCAT.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTermOfflineCAT.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ServidorSQLCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTermOfflineCAT.ServidorSQLCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorSQLCAT' in table 'TermOfflineCAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermOfflineCAT.ServidorSQLCATColumn) = value
            End Set
        End Property

        Public Function IsServidorSQLCATNull() As Boolean
            Return Me.IsNull(Me.tableTermOfflineCAT.ServidorSQLCATColumn)
        End Function

        Public Sub SetServidorSQLCATNull()
            Me(Me.tableTermOfflineCAT.ServidorSQLCATColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property InstanciaSQLCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTermOfflineCAT.InstanciaSQLCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanciaSQLCAT' in table 'TermOfflineCAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermOfflineCAT.InstanciaSQLCATColumn) = value
            End Set
        End Property

        Public Function IsInstanciaSQLCATNull() As Boolean
            Return Me.IsNull(Me.tableTermOfflineCAT.InstanciaSQLCATColumn)
        End Function

        Public Sub SetInstanciaSQLCATNull()
            Me(Me.tableTermOfflineCAT.InstanciaSQLCATColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property UsuarioCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTermOfflineCAT.UsuarioCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioCAT' in table 'TermOfflineCAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermOfflineCAT.UsuarioCATColumn) = value
            End Set
        End Property

        Public Function IsUsuarioCATNull() As Boolean
            Return Me.IsNull(Me.tableTermOfflineCAT.UsuarioCATColumn)
        End Function

        Public Sub SetUsuarioCATNull()
            Me(Me.tableTermOfflineCAT.UsuarioCATColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property PasswordCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTermOfflineCAT.PasswordCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordCAT' in table 'TermOfflineCAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermOfflineCAT.PasswordCATColumn) = value
            End Set
        End Property

        Public Function IsPasswordCATNull() As Boolean
            Return Me.IsNull(Me.tableTermOfflineCAT.PasswordCATColumn)
        End Function

        Public Sub SetPasswordCATNull()
            Me(Me.tableTermOfflineCAT.PasswordCATColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property PuertoSQLCAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTermOfflineCAT.PuertoSQLCATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoSQLCAT' in table 'TermOfflineCAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermOfflineCAT.PuertoSQLCATColumn) = value
            End Set
        End Property

        Public Function IsPuertoSQLCATNull() As Boolean
            Return Me.IsNull(Me.tableTermOfflineCAT.PuertoSQLCATColumn)
        End Function

        Public Sub SetPuertoSQLCATNull()
            Me(Me.tableTermOfflineCAT.PuertoSQLCATColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property TipoConexionSQLCAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTermOfflineCAT.TipoConexionSQLCATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoConexionSQLCAT' in table 'TermOfflineCAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermOfflineCAT.TipoConexionSQLCATColumn) = value
            End Set
        End Property

        Public Function IsTipoConexionSQLCATNull() As Boolean
            Return Me.IsNull(Me.tableTermOfflineCAT.TipoConexionSQLCATColumn)
        End Function

        Public Sub SetTipoConexionSQLCATNull()
            Me(Me.tableTermOfflineCAT.TipoConexionSQLCATColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class TermOfflineCATRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As TermOfflineCATRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TermOfflineCATRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TermOfflineCATRow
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
