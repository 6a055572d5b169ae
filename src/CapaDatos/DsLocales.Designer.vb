Option Strict Off
Option Explicit On

' The typed DataSet DsLocales: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsLocales
    Inherits Global.System.Data.DataSet

    Private tableLocales As LocalesDataTable
    Private tableLocales_ConfigEnviosSincronizacion As Locales_ConfigEnviosSincronizacionDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Locales() As LocalesDataTable
        Get
            Return Me.tableLocales
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Locales_ConfigEnviosSincronizacion() As Locales_ConfigEnviosSincronizacionDataTable
        Get
            Return Me.tableLocales_ConfigEnviosSincronizacion
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsLocales = CType(MyBase.Clone,DsLocales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLocales = CType(MyBase.Tables("Locales"),LocalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLocales) Is Nothing) Then
                Me.tableLocales.InitVars
            End If
        End If
        Me.tableLocales_ConfigEnviosSincronizacion = CType(MyBase.Tables("Locales_ConfigEnviosSincronizacion"),Locales_ConfigEnviosSincronizacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLocales_ConfigEnviosSincronizacion) Is Nothing) Then
                Me.tableLocales_ConfigEnviosSincronizacion.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsLocales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsLocales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLocales = New LocalesDataTable()
        MyBase.Tables.Add(Me.tableLocales)
        Me.tableLocales_ConfigEnviosSincronizacion = New Locales_ConfigEnviosSincronizacionDataTable()
        MyBase.Tables.Add(Me.tableLocales_ConfigEnviosSincronizacion)
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_Locales_ConfigEnviosSincronizacion_Locales", New Global.System.Data.DataColumn() {Me.tableLocales.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableLocales_ConfigEnviosSincronizacion.CodigoColumn}, false))
    End Sub

    Public Delegate Sub LocalesRowChangeEventHandler(ByVal sender As Object, ByVal e As LocalesRowChangeEvent)

    Public Delegate Sub Locales_ConfigEnviosSincronizacionRowChangeEventHandler(ByVal sender As Object, ByVal e As Locales_ConfigEnviosSincronizacionRowChangeEvent)

    Partial Public Class LocalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of LocalesRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnNumero_Identificacion_Local As Global.System.Data.DataColumn
        Private columnIdentificacion_Local_Jalsavelnda As Global.System.Data.DataColumn
        Private columnTipoEnvioPerfiles_Sincronizacion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Locales"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Numero_Identificacion_LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Identificacion_Local
            End Get
        End Property

        Public ReadOnly Property Identificacion_Local_JalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentificacion_Local_Jalsavelnda
            End Get
        End Property

        Public ReadOnly Property TipoEnvioPerfiles_SincronizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoEnvioPerfiles_Sincronizacion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LocalesRow
            Get
                Return CType(Me.Rows(index),LocalesRow)
            End Get
        End Property

        Public Event LocalesRowChanging As LocalesRowChangeEventHandler

        Public Event LocalesRowChanged As LocalesRowChangeEventHandler

        Public Event LocalesRowDeleting As LocalesRowChangeEventHandler

        Public Event LocalesRowDeleted As LocalesRowChangeEventHandler

        Public Overloads Sub AddLocalesRow(ByVal row As LocalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLocalesRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Numero_Identificacion_Local As Decimal, ByVal Identificacion_Local_Jalsavelnda As String, ByVal TipoEnvioPerfiles_Sincronizacion As Decimal) As LocalesRow
            Dim rowLocalesRow As LocalesRow = CType(Me.NewRow,LocalesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Numero_Identificacion_Local, Identificacion_Local_Jalsavelnda, TipoEnvioPerfiles_Sincronizacion}
            rowLocalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLocalesRow)
            Return rowLocalesRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As LocalesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),LocalesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LocalesDataTable = CType(MyBase.Clone,LocalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LocalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNumero_Identificacion_Local = MyBase.Columns("Numero_Identificacion_Local")
            Me.columnIdentificacion_Local_Jalsavelnda = MyBase.Columns("Identificacion_Local_Jalsavelnda")
            Me.columnTipoEnvioPerfiles_Sincronizacion = MyBase.Columns("TipoEnvioPerfiles_Sincronizacion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNumero_Identificacion_Local = New Global.System.Data.DataColumn("Numero_Identificacion_Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Identificacion_Local)
            Me.columnIdentificacion_Local_Jalsavelnda = New Global.System.Data.DataColumn("Identificacion_Local_Jalsavelnda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentificacion_Local_Jalsavelnda)
            Me.columnTipoEnvioPerfiles_Sincronizacion = New Global.System.Data.DataColumn("TipoEnvioPerfiles_Sincronizacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEnvioPerfiles_Sincronizacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewLocalesRow() As LocalesRow
            Return CType(Me.NewRow,LocalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LocalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LocalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LocalesRowChanged(Me, New LocalesRowChangeEvent(CType(e.Row,LocalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LocalesRowChanging(Me, New LocalesRowChangeEvent(CType(e.Row,LocalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LocalesRowDeleted(Me, New LocalesRowChangeEvent(CType(e.Row,LocalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LocalesRowDeleting(Me, New LocalesRowChangeEvent(CType(e.Row,LocalesRow), e.Action))
        End Sub

        Public Sub RemoveLocalesRow(ByVal row As LocalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class LocalesRow
        Inherits Global.System.Data.DataRow
        Private tableLocales As LocalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLocales = CType(Me.Table,LocalesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLocales.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Locales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocales.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableLocales.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableLocales.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocales.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Locales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocales.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableLocales.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableLocales.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Numero_Identificacion_Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLocales.Numero_Identificacion_LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Identificacion_Local' in table 'Locales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocales.Numero_Identificacion_LocalColumn) = value
            End Set
        End Property

        Public Function IsNumero_Identificacion_LocalNull() As Boolean
            Return Me.IsNull(Me.tableLocales.Numero_Identificacion_LocalColumn)
        End Function

        Public Sub SetNumero_Identificacion_LocalNull()
            Me(Me.tableLocales.Numero_Identificacion_LocalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Identificacion_Local_Jalsavelnda() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocales.Identificacion_Local_JalsavelndaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Identificacion_Local_Jalsavelnda' in table 'Locales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocales.Identificacion_Local_JalsavelndaColumn) = value
            End Set
        End Property

        Public Function IsIdentificacion_Local_JalsavelndaNull() As Boolean
            Return Me.IsNull(Me.tableLocales.Identificacion_Local_JalsavelndaColumn)
        End Function

        Public Sub SetIdentificacion_Local_JalsavelndaNull()
            Me(Me.tableLocales.Identificacion_Local_JalsavelndaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property TipoEnvioPerfiles_Sincronizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLocales.TipoEnvioPerfiles_SincronizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoEnvioPerfiles_Sincronizacion' in table 'Locales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocales.TipoEnvioPerfiles_SincronizacionColumn) = value
            End Set
        End Property

        Public Function IsTipoEnvioPerfiles_SincronizacionNull() As Boolean
            Return Me.IsNull(Me.tableLocales.TipoEnvioPerfiles_SincronizacionColumn)
        End Function

        Public Sub SetTipoEnvioPerfiles_SincronizacionNull()
            Me(Me.tableLocales.TipoEnvioPerfiles_SincronizacionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class LocalesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As LocalesRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LocalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LocalesRow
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

    Partial Public Class Locales_ConfigEnviosSincronizacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Locales_ConfigEnviosSincronizacionRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCodigo_Perfil As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Locales_ConfigEnviosSincronizacion"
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

        Public ReadOnly Property Codigo_PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Perfil
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Locales_ConfigEnviosSincronizacionRow
            Get
                Return CType(Me.Rows(index),Locales_ConfigEnviosSincronizacionRow)
            End Get
        End Property

        Public Event Locales_ConfigEnviosSincronizacionRowChanging As Locales_ConfigEnviosSincronizacionRowChangeEventHandler

        Public Event Locales_ConfigEnviosSincronizacionRowChanged As Locales_ConfigEnviosSincronizacionRowChangeEventHandler

        Public Event Locales_ConfigEnviosSincronizacionRowDeleting As Locales_ConfigEnviosSincronizacionRowChangeEventHandler

        Public Event Locales_ConfigEnviosSincronizacionRowDeleted As Locales_ConfigEnviosSincronizacionRowChangeEventHandler

        Public Overloads Sub AddLocales_ConfigEnviosSincronizacionRow(ByVal row As Locales_ConfigEnviosSincronizacionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLocales_ConfigEnviosSincronizacionRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Perfil As Decimal) As Locales_ConfigEnviosSincronizacionRow
            Dim rowLocales_ConfigEnviosSincronizacionRow As Locales_ConfigEnviosSincronizacionRow = CType(Me.NewRow,Locales_ConfigEnviosSincronizacionRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Codigo_Perfil}
            rowLocales_ConfigEnviosSincronizacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLocales_ConfigEnviosSincronizacionRow)
            Return rowLocales_ConfigEnviosSincronizacionRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Locales_ConfigEnviosSincronizacionRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Locales_ConfigEnviosSincronizacionRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Locales_ConfigEnviosSincronizacionDataTable = CType(MyBase.Clone,Locales_ConfigEnviosSincronizacionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Locales_ConfigEnviosSincronizacionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Perfil = MyBase.Columns("Codigo_Perfil")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Perfil = New Global.System.Data.DataColumn("Codigo_Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Perfil)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewLocales_ConfigEnviosSincronizacionRow() As Locales_ConfigEnviosSincronizacionRow
            Return CType(Me.NewRow,Locales_ConfigEnviosSincronizacionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Locales_ConfigEnviosSincronizacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Locales_ConfigEnviosSincronizacionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Locales_ConfigEnviosSincronizacionRowChanged(Me, New Locales_ConfigEnviosSincronizacionRowChangeEvent(CType(e.Row,Locales_ConfigEnviosSincronizacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Locales_ConfigEnviosSincronizacionRowChanging(Me, New Locales_ConfigEnviosSincronizacionRowChangeEvent(CType(e.Row,Locales_ConfigEnviosSincronizacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Locales_ConfigEnviosSincronizacionRowDeleted(Me, New Locales_ConfigEnviosSincronizacionRowChangeEvent(CType(e.Row,Locales_ConfigEnviosSincronizacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Locales_ConfigEnviosSincronizacionRowDeleting(Me, New Locales_ConfigEnviosSincronizacionRowChangeEvent(CType(e.Row,Locales_ConfigEnviosSincronizacionRow), e.Action))
        End Sub

        Public Sub RemoveLocales_ConfigEnviosSincronizacionRow(ByVal row As Locales_ConfigEnviosSincronizacionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Locales_ConfigEnviosSincronizacionRow
        Inherits Global.System.Data.DataRow
        Private tableLocales_ConfigEnviosSincronizacion As Locales_ConfigEnviosSincronizacionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLocales_ConfigEnviosSincronizacion = CType(Me.Table,Locales_ConfigEnviosSincronizacionDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLocales_ConfigEnviosSincronizacion.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Locales_ConfigEnviosSincronizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocales_ConfigEnviosSincronizacion.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableLocales_ConfigEnviosSincronizacion.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableLocales_ConfigEnviosSincronizacion.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLocales_ConfigEnviosSincronizacion.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Locales_ConfigEnviosSincronizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocales_ConfigEnviosSincronizacion.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableLocales_ConfigEnviosSincronizacion.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableLocales_ConfigEnviosSincronizacion.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Codigo_Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLocales_ConfigEnviosSincronizacion.Codigo_PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Perfil' in table 'Locales_ConfigEnviosSincronizacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocales_ConfigEnviosSincronizacion.Codigo_PerfilColumn) = value
            End Set
        End Property

        Public Function IsCodigo_PerfilNull() As Boolean
            Return Me.IsNull(Me.tableLocales_ConfigEnviosSincronizacion.Codigo_PerfilColumn)
        End Function

        Public Sub SetCodigo_PerfilNull()
            Me(Me.tableLocales_ConfigEnviosSincronizacion.Codigo_PerfilColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Locales_ConfigEnviosSincronizacionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Locales_ConfigEnviosSincronizacionRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Locales_ConfigEnviosSincronizacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Locales_ConfigEnviosSincronizacionRow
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
