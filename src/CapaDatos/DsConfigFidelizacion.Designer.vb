Option Strict Off
Option Explicit On

' Typed DataSet DsConfigFidelizacion: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigFidelizacion
    Inherits Global.System.Data.DataSet

    Private tableConfig_Fidelizacion As Config_FidelizacionDataTable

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
    Public ReadOnly Property Config_Fidelizacion() As Config_FidelizacionDataTable
        Get
            Return Me.tableConfig_Fidelizacion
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
        Dim cln As DsConfigFidelizacion = CType(MyBase.Clone,DsConfigFidelizacion)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Fidelizacion = CType(MyBase.Tables("Config_Fidelizacion"),Config_FidelizacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Fidelizacion) Is Nothing) Then
                Me.tableConfig_Fidelizacion.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigFidelizacion"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigFidelizacion.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Fidelizacion = New Config_FidelizacionDataTable()
        MyBase.Tables.Add(Me.tableConfig_Fidelizacion)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_FidelizacionRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_FidelizacionRowChangeEvent)

    Partial Public Class Config_FidelizacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_FidelizacionRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnPor_Cada_x_Euros As Global.System.Data.DataColumn

        Private columnRegalar_x_Puntos As Global.System.Data.DataColumn

        Private columnPuntos_Minimos As Global.System.Data.DataColumn

        Private columnPuntos_Extras As Global.System.Data.DataColumn

        Private columnImporte_Superior_a As Global.System.Data.DataColumn

        Private columnDarPuntos_CompraMinima As Global.System.Data.DataColumn

        Private columnSon_XX_Puntos As Global.System.Data.DataColumn

        Private columnEmitir_Comprobante_Pago As Global.System.Data.DataColumn

        Private columnCada_Centimo As Global.System.Data.DataColumn

        Private columnConexion As Global.System.Data.DataColumn

        Private columnServidor As Global.System.Data.DataColumn

        Private columnInstanciaSQL As Global.System.Data.DataColumn

        Private columnUsuario As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnActivar_Conexion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Fidelizacion"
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

        Public ReadOnly Property Por_Cada_x_EurosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_Cada_x_Euros
            End Get
        End Property

        Public ReadOnly Property Regalar_x_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegalar_x_Puntos
            End Get
        End Property

        Public ReadOnly Property Puntos_MinimosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Minimos
            End Get
        End Property

        Public ReadOnly Property Puntos_ExtrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Extras
            End Get
        End Property

        Public ReadOnly Property Importe_Superior_aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Superior_a
            End Get
        End Property

        Public ReadOnly Property DarPuntos_CompraMinimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarPuntos_CompraMinima
            End Get
        End Property

        Public ReadOnly Property Son_XX_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSon_XX_Puntos
            End Get
        End Property

        Public ReadOnly Property Emitir_Comprobante_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitir_Comprobante_Pago
            End Get
        End Property

        Public ReadOnly Property Cada_CentimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCada_Centimo
            End Get
        End Property

        Public ReadOnly Property ConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexion
            End Get
        End Property

        Public ReadOnly Property ServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidor
            End Get
        End Property

        Public ReadOnly Property InstanciaSQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanciaSQL
            End Get
        End Property

        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property Activar_ConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Conexion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_FidelizacionRow
            Get
                Return CType(Me.Rows(index),Config_FidelizacionRow)
            End Get
        End Property

        Public Event Config_FidelizacionRowChanging As Config_FidelizacionRowChangeEventHandler

        Public Event Config_FidelizacionRowChanged As Config_FidelizacionRowChangeEventHandler

        Public Event Config_FidelizacionRowDeleting As Config_FidelizacionRowChangeEventHandler

        Public Event Config_FidelizacionRowDeleted As Config_FidelizacionRowChangeEventHandler

        Public Overloads Sub AddConfig_FidelizacionRow(ByVal row As Config_FidelizacionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_FidelizacionRow(ByVal Codigo As Decimal, ByVal Por_Cada_x_Euros As Decimal, ByVal Regalar_x_Puntos As Decimal, ByVal Puntos_Minimos As Decimal, ByVal Puntos_Extras As Decimal, ByVal Importe_Superior_a As Decimal, ByVal DarPuntos_CompraMinima As Decimal, ByVal Son_XX_Puntos As Decimal, ByVal Emitir_Comprobante_Pago As Boolean, ByVal Cada_Centimo As Decimal, ByVal Conexion As String, ByVal Servidor As String, ByVal InstanciaSQL As String, ByVal Usuario As String, ByVal Password As String, ByVal Activar_Conexion As Boolean) As Config_FidelizacionRow
            Dim rowConfig_FidelizacionRow As Config_FidelizacionRow = CType(Me.NewRow,Config_FidelizacionRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Por_Cada_x_Euros, Regalar_x_Puntos, Puntos_Minimos, Puntos_Extras, Importe_Superior_a, DarPuntos_CompraMinima, Son_XX_Puntos, Emitir_Comprobante_Pago, Cada_Centimo, Conexion, Servidor, InstanciaSQL, Usuario, Password, Activar_Conexion}
            rowConfig_FidelizacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_FidelizacionRow)
            Return rowConfig_FidelizacionRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_FidelizacionRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_FidelizacionRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_FidelizacionDataTable = CType(MyBase.Clone,Config_FidelizacionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_FidelizacionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnPor_Cada_x_Euros = MyBase.Columns("Por_Cada_x_Euros")
            Me.columnRegalar_x_Puntos = MyBase.Columns("Regalar_x_Puntos")
            Me.columnPuntos_Minimos = MyBase.Columns("Puntos_Minimos")
            Me.columnPuntos_Extras = MyBase.Columns("Puntos_Extras")
            Me.columnImporte_Superior_a = MyBase.Columns("Importe_Superior_a")
            Me.columnDarPuntos_CompraMinima = MyBase.Columns("DarPuntos_CompraMinima")
            Me.columnSon_XX_Puntos = MyBase.Columns("Son_XX_Puntos")
            Me.columnEmitir_Comprobante_Pago = MyBase.Columns("Emitir_Comprobante_Pago")
            Me.columnCada_Centimo = MyBase.Columns("Cada_Centimo")
            Me.columnConexion = MyBase.Columns("Conexion")
            Me.columnServidor = MyBase.Columns("Servidor")
            Me.columnInstanciaSQL = MyBase.Columns("InstanciaSQL")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnActivar_Conexion = MyBase.Columns("Activar_Conexion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnPor_Cada_x_Euros = New Global.System.Data.DataColumn("Por_Cada_x_Euros", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Cada_x_Euros)
            Me.columnRegalar_x_Puntos = New Global.System.Data.DataColumn("Regalar_x_Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegalar_x_Puntos)
            Me.columnPuntos_Minimos = New Global.System.Data.DataColumn("Puntos_Minimos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Minimos)
            Me.columnPuntos_Extras = New Global.System.Data.DataColumn("Puntos_Extras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos_Extras)
            Me.columnImporte_Superior_a = New Global.System.Data.DataColumn("Importe_Superior_a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Superior_a)
            Me.columnDarPuntos_CompraMinima = New Global.System.Data.DataColumn("DarPuntos_CompraMinima", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarPuntos_CompraMinima)
            Me.columnSon_XX_Puntos = New Global.System.Data.DataColumn("Son_XX_Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSon_XX_Puntos)
            Me.columnEmitir_Comprobante_Pago = New Global.System.Data.DataColumn("Emitir_Comprobante_Pago", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitir_Comprobante_Pago)
            Me.columnCada_Centimo = New Global.System.Data.DataColumn("Cada_Centimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCada_Centimo)
            Me.columnConexion = New Global.System.Data.DataColumn("Conexion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexion)
            Me.columnServidor = New Global.System.Data.DataColumn("Servidor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidor)
            Me.columnInstanciaSQL = New Global.System.Data.DataColumn("InstanciaSQL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstanciaSQL)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnActivar_Conexion = New Global.System.Data.DataColumn("Activar_Conexion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Conexion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_FidelizacionRow() As Config_FidelizacionRow
            Return CType(Me.NewRow,Config_FidelizacionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_FidelizacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_FidelizacionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_FidelizacionRowChanged(Me, New Config_FidelizacionRowChangeEvent(CType(e.Row,Config_FidelizacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_FidelizacionRowChanging(Me, New Config_FidelizacionRowChangeEvent(CType(e.Row,Config_FidelizacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_FidelizacionRowDeleted(Me, New Config_FidelizacionRowChangeEvent(CType(e.Row,Config_FidelizacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_FidelizacionRowDeleting(Me, New Config_FidelizacionRowChangeEvent(CType(e.Row,Config_FidelizacionRow), e.Action))
        End Sub

        Public Sub RemoveConfig_FidelizacionRow(ByVal row As Config_FidelizacionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_FidelizacionRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Fidelizacion As Config_FidelizacionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Fidelizacion = CType(Me.Table,Config_FidelizacionDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.CodigoColumn) = value
            End Set
        End Property

        Public Property Por_Cada_x_Euros() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.Por_Cada_x_EurosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_Cada_x_Euros' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.Por_Cada_x_EurosColumn) = value
            End Set
        End Property

        Public Property Regalar_x_Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.Regalar_x_PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regalar_x_Puntos' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.Regalar_x_PuntosColumn) = value
            End Set
        End Property

        Public Property Puntos_Minimos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.Puntos_MinimosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Minimos' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.Puntos_MinimosColumn) = value
            End Set
        End Property

        Public Property Puntos_Extras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.Puntos_ExtrasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Extras' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.Puntos_ExtrasColumn) = value
            End Set
        End Property

        Public Property Importe_Superior_a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.Importe_Superior_aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Superior_a' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.Importe_Superior_aColumn) = value
            End Set
        End Property

        Public Property DarPuntos_CompraMinima() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.DarPuntos_CompraMinimaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarPuntos_CompraMinima' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.DarPuntos_CompraMinimaColumn) = value
            End Set
        End Property

        Public Property Son_XX_Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.Son_XX_PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Son_XX_Puntos' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.Son_XX_PuntosColumn) = value
            End Set
        End Property

        Public Property Emitir_Comprobante_Pago() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.Emitir_Comprobante_PagoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emitir_Comprobante_Pago' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.Emitir_Comprobante_PagoColumn) = value
            End Set
        End Property

        Public Property Cada_Centimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.Cada_CentimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cada_Centimo' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.Cada_CentimoColumn) = value
            End Set
        End Property

        Public Property Conexion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.ConexionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conexion' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.ConexionColumn) = value
            End Set
        End Property

        Public Property Servidor() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.ServidorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Servidor' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.ServidorColumn) = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.UsuarioColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Fidelizacion.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Config_Fidelizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Fidelizacion.PasswordColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_FidelizacionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_FidelizacionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_FidelizacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_FidelizacionRow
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
