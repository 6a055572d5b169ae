Option Strict Off
Option Explicit On

' Typed DataSet DsConfigBAVEL: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigBAVEL
    Inherits Global.System.Data.DataSet

    Private tableConfig_Bavel As Config_BavelDataTable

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
    Public ReadOnly Property Config_Bavel() As Config_BavelDataTable
        Get
            Return Me.tableConfig_Bavel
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
        Dim cln As DsConfigBAVEL = CType(MyBase.Clone,DsConfigBAVEL)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Bavel = CType(MyBase.Tables("Config_Bavel"),Config_BavelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Bavel) Is Nothing) Then
                Me.tableConfig_Bavel.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigBAVEL"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigBAVEL.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Bavel = New Config_BavelDataTable()
        MyBase.Tables.Add(Me.tableConfig_Bavel)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_BavelRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_BavelRowChangeEvent)

    Partial Public Class Config_BavelDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_BavelRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDirectorio_Destino As Global.System.Data.DataColumn

        Private columnEmisor_ID As Global.System.Data.DataColumn

        Private columnEmisor_Nombre_Comercial As Global.System.Data.DataColumn

        Private columnEmisor_Nombre_Fiscal As Global.System.Data.DataColumn

        Private columnEmisor_CIF As Global.System.Data.DataColumn

        Private columnEmisor_Direccion As Global.System.Data.DataColumn

        Private columnEmisor_Poblacion As Global.System.Data.DataColumn

        Private columnEmisor_Provincia As Global.System.Data.DataColumn

        Private columnEmisor_CP As Global.System.Data.DataColumn

        Private columnEmisor_Pais As Global.System.Data.DataColumn

        Private columnTipo_Servicio As Global.System.Data.DataColumn

        Private columnComentario1 As Global.System.Data.DataColumn

        Private columnComentario2 As Global.System.Data.DataColumn

        Private columnComentario3 As Global.System.Data.DataColumn

        Private columnTipo_Envio As Global.System.Data.DataColumn

        Private columnLogin_Usuario As Global.System.Data.DataColumn

        Private columnLogin_Password As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Bavel"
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

        Public ReadOnly Property Directorio_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorio_Destino
            End Get
        End Property

        Public ReadOnly Property Emisor_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_ID
            End Get
        End Property

        Public ReadOnly Property Emisor_Nombre_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_Nombre_Comercial
            End Get
        End Property

        Public ReadOnly Property Emisor_Nombre_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_Nombre_Fiscal
            End Get
        End Property

        Public ReadOnly Property Emisor_CIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_CIF
            End Get
        End Property

        Public ReadOnly Property Emisor_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_Direccion
            End Get
        End Property

        Public ReadOnly Property Emisor_PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_Poblacion
            End Get
        End Property

        Public ReadOnly Property Emisor_ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_Provincia
            End Get
        End Property

        Public ReadOnly Property Emisor_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_CP
            End Get
        End Property

        Public ReadOnly Property Emisor_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmisor_Pais
            End Get
        End Property

        Public ReadOnly Property Tipo_ServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Servicio
            End Get
        End Property

        Public ReadOnly Property Comentario1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario1
            End Get
        End Property

        Public ReadOnly Property Comentario2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario2
            End Get
        End Property

        Public ReadOnly Property Comentario3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario3
            End Get
        End Property

        Public ReadOnly Property Tipo_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Envio
            End Get
        End Property

        Public ReadOnly Property Login_UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogin_Usuario
            End Get
        End Property

        Public ReadOnly Property Login_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogin_Password
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_BavelRow
            Get
                Return CType(Me.Rows(index),Config_BavelRow)
            End Get
        End Property

        Public Event Config_BavelRowChanging As Config_BavelRowChangeEventHandler

        Public Event Config_BavelRowChanged As Config_BavelRowChangeEventHandler

        Public Event Config_BavelRowDeleting As Config_BavelRowChangeEventHandler

        Public Event Config_BavelRowDeleted As Config_BavelRowChangeEventHandler

        Public Overloads Sub AddConfig_BavelRow(ByVal row As Config_BavelRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_BavelRow(ByVal Codigo As Decimal, ByVal Directorio_Destino As String, ByVal Emisor_ID As String, ByVal Emisor_Nombre_Comercial As String, ByVal Emisor_Nombre_Fiscal As String, ByVal Emisor_CIF As String, ByVal Emisor_Direccion As String, ByVal Emisor_Poblacion As String, ByVal Emisor_Provincia As String, ByVal Emisor_CP As String, ByVal Emisor_Pais As String, ByVal Tipo_Servicio As Decimal, ByVal Comentario1 As String, ByVal Comentario2 As String, ByVal Comentario3 As String, ByVal Tipo_Envio As Decimal, ByVal Login_Usuario As String, ByVal Login_Password As String) As Config_BavelRow
            Dim rowConfig_BavelRow As Config_BavelRow = CType(Me.NewRow,Config_BavelRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Directorio_Destino, Emisor_ID, Emisor_Nombre_Comercial, Emisor_Nombre_Fiscal, Emisor_CIF, Emisor_Direccion, Emisor_Poblacion, Emisor_Provincia, Emisor_CP, Emisor_Pais, Tipo_Servicio, Comentario1, Comentario2, Comentario3, Tipo_Envio, Login_Usuario, Login_Password}
            rowConfig_BavelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_BavelRow)
            Return rowConfig_BavelRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_BavelRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_BavelRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_BavelDataTable = CType(MyBase.Clone,Config_BavelDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_BavelDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDirectorio_Destino = MyBase.Columns("Directorio_Destino")
            Me.columnEmisor_ID = MyBase.Columns("Emisor_ID")
            Me.columnEmisor_Nombre_Comercial = MyBase.Columns("Emisor_Nombre_Comercial")
            Me.columnEmisor_Nombre_Fiscal = MyBase.Columns("Emisor_Nombre_Fiscal")
            Me.columnEmisor_CIF = MyBase.Columns("Emisor_CIF")
            Me.columnEmisor_Direccion = MyBase.Columns("Emisor_Direccion")
            Me.columnEmisor_Poblacion = MyBase.Columns("Emisor_Poblacion")
            Me.columnEmisor_Provincia = MyBase.Columns("Emisor_Provincia")
            Me.columnEmisor_CP = MyBase.Columns("Emisor_CP")
            Me.columnEmisor_Pais = MyBase.Columns("Emisor_Pais")
            Me.columnTipo_Servicio = MyBase.Columns("Tipo_Servicio")
            Me.columnComentario1 = MyBase.Columns("Comentario1")
            Me.columnComentario2 = MyBase.Columns("Comentario2")
            Me.columnComentario3 = MyBase.Columns("Comentario3")
            Me.columnTipo_Envio = MyBase.Columns("Tipo_Envio")
            Me.columnLogin_Usuario = MyBase.Columns("Login_Usuario")
            Me.columnLogin_Password = MyBase.Columns("Login_Password")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDirectorio_Destino = New Global.System.Data.DataColumn("Directorio_Destino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorio_Destino)
            Me.columnEmisor_ID = New Global.System.Data.DataColumn("Emisor_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_ID)
            Me.columnEmisor_Nombre_Comercial = New Global.System.Data.DataColumn("Emisor_Nombre_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_Nombre_Comercial)
            Me.columnEmisor_Nombre_Fiscal = New Global.System.Data.DataColumn("Emisor_Nombre_Fiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_Nombre_Fiscal)
            Me.columnEmisor_CIF = New Global.System.Data.DataColumn("Emisor_CIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_CIF)
            Me.columnEmisor_Direccion = New Global.System.Data.DataColumn("Emisor_Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_Direccion)
            Me.columnEmisor_Poblacion = New Global.System.Data.DataColumn("Emisor_Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_Poblacion)
            Me.columnEmisor_Provincia = New Global.System.Data.DataColumn("Emisor_Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_Provincia)
            Me.columnEmisor_CP = New Global.System.Data.DataColumn("Emisor_CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_CP)
            Me.columnEmisor_Pais = New Global.System.Data.DataColumn("Emisor_Pais", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmisor_Pais)
            Me.columnTipo_Servicio = New Global.System.Data.DataColumn("Tipo_Servicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Servicio)
            Me.columnComentario1 = New Global.System.Data.DataColumn("Comentario1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario1)
            Me.columnComentario2 = New Global.System.Data.DataColumn("Comentario2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario2)
            Me.columnComentario3 = New Global.System.Data.DataColumn("Comentario3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario3)
            Me.columnTipo_Envio = New Global.System.Data.DataColumn("Tipo_Envio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Envio)
            Me.columnLogin_Usuario = New Global.System.Data.DataColumn("Login_Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin_Usuario)
            Me.columnLogin_Password = New Global.System.Data.DataColumn("Login_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin_Password)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_BavelRow() As Config_BavelRow
            Return CType(Me.NewRow,Config_BavelRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_BavelRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_BavelRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_BavelRowChanged(Me, New Config_BavelRowChangeEvent(CType(e.Row,Config_BavelRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_BavelRowChanging(Me, New Config_BavelRowChangeEvent(CType(e.Row,Config_BavelRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_BavelRowDeleted(Me, New Config_BavelRowChangeEvent(CType(e.Row,Config_BavelRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_BavelRowDeleting(Me, New Config_BavelRowChangeEvent(CType(e.Row,Config_BavelRow), e.Action))
        End Sub

        Public Sub RemoveConfig_BavelRow(ByVal row As Config_BavelRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_BavelRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Bavel As Config_BavelDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Bavel = CType(Me.Table,Config_BavelDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.CodigoColumn) = value
            End Set
        End Property

        Public Property Directorio_Destino() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Directorio_DestinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Directorio_Destino' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Directorio_DestinoColumn) = value
            End Set
        End Property

        Public Property Emisor_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_ID' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_IDColumn) = value
            End Set
        End Property

        Public Property Emisor_Nombre_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_Nombre_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_Nombre_Comercial' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Emisor_Nombre_Fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_Nombre_FiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_Nombre_Fiscal' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Emisor_CIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_CIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_CIF' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_CIFColumn) = value
            End Set
        End Property

        Public Property Emisor_Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_Direccion' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_DireccionColumn) = value
            End Set
        End Property

        Public Property Emisor_Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_Poblacion' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_PoblacionColumn) = value
            End Set
        End Property

        Public Property Emisor_Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_Provincia' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_ProvinciaColumn) = value
            End Set
        End Property

        Public Property Emisor_CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_CP' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_CPColumn) = value
            End Set
        End Property

        Public Property Emisor_Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Emisor_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emisor_Pais' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Emisor_PaisColumn) = value
            End Set
        End Property

        Public Property Tipo_Servicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Tipo_ServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Servicio' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Tipo_ServicioColumn) = value
            End Set
        End Property

        Public Property Tipo_Envio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Tipo_EnvioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Envio' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Tipo_EnvioColumn) = value
            End Set
        End Property

        Public Property Login_Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Login_UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Login_Usuario' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Login_UsuarioColumn) = value
            End Set
        End Property

        Public Property Login_Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Bavel.Login_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Login_Password' in table 'Config_Bavel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Bavel.Login_PasswordColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_BavelRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_BavelRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_BavelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_BavelRow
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
