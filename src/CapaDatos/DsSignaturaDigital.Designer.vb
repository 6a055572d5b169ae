Option Strict Off
Option Explicit On

' Typed DataSet DsSignaturaDigital: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsSignaturaDigital
    Inherits Global.System.Data.DataSet

    Private tableSignaturaDigital As SignaturaDigitalDataTable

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
    Public ReadOnly Property SignaturaDigital() As SignaturaDigitalDataTable
        Get
            Return Me.tableSignaturaDigital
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
        Dim cln As DsSignaturaDigital = CType(MyBase.Clone,DsSignaturaDigital)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSignaturaDigital = CType(MyBase.Tables("SignaturaDigital"),SignaturaDigitalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignaturaDigital) Is Nothing) Then
                Me.tableSignaturaDigital.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSignaturaDigital"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSignaturaDigital.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSignaturaDigital = New SignaturaDigitalDataTable()
        MyBase.Tables.Add(Me.tableSignaturaDigital)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub SignaturaDigitalRowChangeEventHandler(ByVal sender As Object, ByVal e As SignaturaDigitalRowChangeEvent)

    Partial Public Class SignaturaDigitalDataTable
        Inherits Global.System.Data.TypedTableBase(Of SignaturaDigitalRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnIdCertificado As Global.System.Data.DataColumn

        Private columnRutaImagen As Global.System.Data.DataColumn

        Private columnNombreSignatura As Global.System.Data.DataColumn

        Private columnUbicaci_n As Global.System.Data.DataColumn

        Private columnContacto As Global.System.Data.DataColumn

        Private columnRazonSignatura As Global.System.Data.DataColumn

        Private columnLTV As Global.System.Data.DataColumn

        Private columnTimeStamp As Global.System.Data.DataColumn

        Private columnTimeStampServerURL As Global.System.Data.DataColumn

        Private columnTimeStampServerUser As Global.System.Data.DataColumn

        Private columnTimeStampServerPassword As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SignaturaDigital"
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

        Public ReadOnly Property IdCertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCertificado
            End Get
        End Property

        Public ReadOnly Property RutaImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaImagen
            End Get
        End Property

        Public ReadOnly Property NombreSignaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreSignatura
            End Get
        End Property

        Public ReadOnly Property Ubicaci_nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbicaci_n
            End Get
        End Property

        Public ReadOnly Property ContactoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContacto
            End Get
        End Property

        Public ReadOnly Property RazonSignaturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRazonSignatura
            End Get
        End Property

        Public ReadOnly Property LTVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLTV
            End Get
        End Property

        Public ReadOnly Property TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStamp
            End Get
        End Property

        Public ReadOnly Property TimeStampServerURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStampServerURL
            End Get
        End Property

        Public ReadOnly Property TimeStampServerUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStampServerUser
            End Get
        End Property

        Public ReadOnly Property TimeStampServerPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStampServerPassword
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SignaturaDigitalRow
            Get
                Return CType(Me.Rows(index),SignaturaDigitalRow)
            End Get
        End Property

        Public Event SignaturaDigitalRowChanging As SignaturaDigitalRowChangeEventHandler

        Public Event SignaturaDigitalRowChanged As SignaturaDigitalRowChangeEventHandler

        Public Event SignaturaDigitalRowDeleting As SignaturaDigitalRowChangeEventHandler

        Public Event SignaturaDigitalRowDeleted As SignaturaDigitalRowChangeEventHandler

        Public Overloads Sub AddSignaturaDigitalRow(ByVal row As SignaturaDigitalRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSignaturaDigitalRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal IdCertificado As String, ByVal RutaImagen As String, ByVal NombreSignatura As String, ByVal Ubicaci_n As String, ByVal Contacto As String, ByVal RazonSignatura As String, ByVal LTV As Boolean, ByVal TimeStamp As Boolean, ByVal TimeStampServerURL As String, ByVal TimeStampServerUser As String, ByVal TimeStampServerPassword As String) As SignaturaDigitalRow
            Dim rowSignaturaDigitalRow As SignaturaDigitalRow = CType(Me.NewRow,SignaturaDigitalRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, IdCertificado, RutaImagen, NombreSignatura, Ubicaci_n, Contacto, RazonSignatura, LTV, TimeStamp, TimeStampServerURL, TimeStampServerUser, TimeStampServerPassword}
            rowSignaturaDigitalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSignaturaDigitalRow)
            Return rowSignaturaDigitalRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As SignaturaDigitalRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),SignaturaDigitalRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SignaturaDigitalDataTable = CType(MyBase.Clone,SignaturaDigitalDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SignaturaDigitalDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnIdCertificado = MyBase.Columns("IdCertificado")
            Me.columnRutaImagen = MyBase.Columns("RutaImagen")
            Me.columnNombreSignatura = MyBase.Columns("NombreSignatura")
            Me.columnUbicaci_n = MyBase.Columns("Ubicación")
            Me.columnContacto = MyBase.Columns("Contacto")
            Me.columnRazonSignatura = MyBase.Columns("RazonSignatura")
            Me.columnLTV = MyBase.Columns("LTV")
            Me.columnTimeStamp = MyBase.Columns("TimeStamp")
            Me.columnTimeStampServerURL = MyBase.Columns("TimeStampServerURL")
            Me.columnTimeStampServerUser = MyBase.Columns("TimeStampServerUser")
            Me.columnTimeStampServerPassword = MyBase.Columns("TimeStampServerPassword")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnIdCertificado = New Global.System.Data.DataColumn("IdCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCertificado)
            Me.columnRutaImagen = New Global.System.Data.DataColumn("RutaImagen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaImagen)
            Me.columnNombreSignatura = New Global.System.Data.DataColumn("NombreSignatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreSignatura)
            Me.columnUbicaci_n = New Global.System.Data.DataColumn("Ubicación", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicaci_n)
            Me.columnContacto = New Global.System.Data.DataColumn("Contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacto)
            Me.columnRazonSignatura = New Global.System.Data.DataColumn("RazonSignatura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRazonSignatura)
            Me.columnLTV = New Global.System.Data.DataColumn("LTV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLTV)
            Me.columnTimeStamp = New Global.System.Data.DataColumn("TimeStamp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStamp)
            Me.columnTimeStampServerURL = New Global.System.Data.DataColumn("TimeStampServerURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampServerURL)
            Me.columnTimeStampServerUser = New Global.System.Data.DataColumn("TimeStampServerUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampServerUser)
            Me.columnTimeStampServerPassword = New Global.System.Data.DataColumn("TimeStampServerPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStampServerPassword)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewSignaturaDigitalRow() As SignaturaDigitalRow
            Return CType(Me.NewRow,SignaturaDigitalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SignaturaDigitalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SignaturaDigitalRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SignaturaDigitalRowChanged(Me, New SignaturaDigitalRowChangeEvent(CType(e.Row,SignaturaDigitalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SignaturaDigitalRowChanging(Me, New SignaturaDigitalRowChangeEvent(CType(e.Row,SignaturaDigitalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SignaturaDigitalRowDeleted(Me, New SignaturaDigitalRowChangeEvent(CType(e.Row,SignaturaDigitalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SignaturaDigitalRowDeleting(Me, New SignaturaDigitalRowChangeEvent(CType(e.Row,SignaturaDigitalRow), e.Action))
        End Sub

        Public Sub RemoveSignaturaDigitalRow(ByVal row As SignaturaDigitalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SignaturaDigitalRow
        Inherits Global.System.Data.DataRow

        Private tableSignaturaDigital As SignaturaDigitalDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSignaturaDigital = CType(Me.Table,SignaturaDigitalDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSignaturaDigital.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SignaturaDigital' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSignaturaDigital.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSignaturaDigital.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'SignaturaDigital' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSignaturaDigital.DescripcionColumn) = value
            End Set
        End Property

        Public Property RutaImagen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSignaturaDigital.RutaImagenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaImagen' in table 'SignaturaDigital' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSignaturaDigital.RutaImagenColumn) = value
            End Set
        End Property

        Public Property NombreSignatura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSignaturaDigital.NombreSignaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreSignatura' in table 'SignaturaDigital' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSignaturaDigital.NombreSignaturaColumn) = value
            End Set
        End Property

        Public Property Contacto() As String
            Get
                Try 
                    Return CType(Me(Me.tableSignaturaDigital.ContactoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contacto' in table 'SignaturaDigital' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSignaturaDigital.ContactoColumn) = value
            End Set
        End Property

        Public Property RazonSignatura() As String
            Get
                Try 
                    Return CType(Me(Me.tableSignaturaDigital.RazonSignaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RazonSignatura' in table 'SignaturaDigital' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSignaturaDigital.RazonSignaturaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSignaturaDigital.DescripcionColumn)
        End Function
    End Class

    Public Class SignaturaDigitalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SignaturaDigitalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SignaturaDigitalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SignaturaDigitalRow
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
