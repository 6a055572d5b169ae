Option Strict Off
Option Explicit On

' Typed DataSet DsMediosDePagos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsMediosDePagos
    Inherits Global.System.Data.DataSet

    Private tableMediosDePagos As MediosDePagosDataTable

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
    Public ReadOnly Property MediosDePagos() As MediosDePagosDataTable
        Get
            Return Me.tableMediosDePagos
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
        Dim cln As DsMediosDePagos = CType(MyBase.Clone,DsMediosDePagos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMediosDePagos = CType(MyBase.Tables("MediosDePagos"),MediosDePagosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMediosDePagos) Is Nothing) Then
                Me.tableMediosDePagos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsMediosDePagos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsMediosDePagos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMediosDePagos = New MediosDePagosDataTable()
        MyBase.Tables.Add(Me.tableMediosDePagos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub MediosDePagosRowChangeEventHandler(ByVal sender As Object, ByVal e As MediosDePagosRowChangeEvent)

    Partial Public Class MediosDePagosDataTable
        Inherits Global.System.Data.TypedTableBase(Of MediosDePagosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCuenta_Contable As Global.System.Data.DataColumn

        Private columnNombre_Ordenante As Global.System.Data.DataColumn

        Private columnNif_Ordenante As Global.System.Data.DataColumn

        Private columnCta_Bancaria As Global.System.Data.DataColumn

        Private columnSufijo As Global.System.Data.DataColumn

        Private columnBIC As Global.System.Data.DataColumn

        Private columnCuenta_IBAN As Global.System.Data.DataColumn

        Private columnPersona_Juridica_Fisica As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MediosDePagos"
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

        Public ReadOnly Property Cuenta_ContableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Contable
            End Get
        End Property

        Public ReadOnly Property Nombre_OrdenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Ordenante
            End Get
        End Property

        Public ReadOnly Property Nif_OrdenanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif_Ordenante
            End Get
        End Property

        Public ReadOnly Property Cta_BancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Bancaria
            End Get
        End Property

        Public ReadOnly Property SufijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSufijo
            End Get
        End Property

        Public ReadOnly Property BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBIC
            End Get
        End Property

        Public ReadOnly Property Cuenta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_IBAN
            End Get
        End Property

        Public ReadOnly Property Persona_Juridica_FisicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersona_Juridica_Fisica
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MediosDePagosRow
            Get
                Return CType(Me.Rows(index),MediosDePagosRow)
            End Get
        End Property

        Public Event MediosDePagosRowChanging As MediosDePagosRowChangeEventHandler

        Public Event MediosDePagosRowChanged As MediosDePagosRowChangeEventHandler

        Public Event MediosDePagosRowDeleting As MediosDePagosRowChangeEventHandler

        Public Event MediosDePagosRowDeleted As MediosDePagosRowChangeEventHandler

        Public Overloads Sub AddMediosDePagosRow(ByVal row As MediosDePagosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddMediosDePagosRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Cuenta_Contable As String, ByVal Nombre_Ordenante As String, ByVal Nif_Ordenante As String, ByVal Cta_Bancaria As String, ByVal Sufijo As String, ByVal BIC As String, ByVal Cuenta_IBAN As String, ByVal Persona_Juridica_Fisica As Decimal) As MediosDePagosRow
            Dim rowMediosDePagosRow As MediosDePagosRow = CType(Me.NewRow,MediosDePagosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Cuenta_Contable, Nombre_Ordenante, Nif_Ordenante, Cta_Bancaria, Sufijo, BIC, Cuenta_IBAN, Persona_Juridica_Fisica}
            rowMediosDePagosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMediosDePagosRow)
            Return rowMediosDePagosRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As MediosDePagosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),MediosDePagosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MediosDePagosDataTable = CType(MyBase.Clone,MediosDePagosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MediosDePagosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCuenta_Contable = MyBase.Columns("Cuenta_Contable")
            Me.columnNombre_Ordenante = MyBase.Columns("Nombre_Ordenante")
            Me.columnNif_Ordenante = MyBase.Columns("Nif_Ordenante")
            Me.columnCta_Bancaria = MyBase.Columns("Cta_Bancaria")
            Me.columnSufijo = MyBase.Columns("Sufijo")
            Me.columnBIC = MyBase.Columns("BIC")
            Me.columnCuenta_IBAN = MyBase.Columns("Cuenta_IBAN")
            Me.columnPersona_Juridica_Fisica = MyBase.Columns("Persona_Juridica_Fisica")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCuenta_Contable = New Global.System.Data.DataColumn("Cuenta_Contable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_Contable)
            Me.columnNombre_Ordenante = New Global.System.Data.DataColumn("Nombre_Ordenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Ordenante)
            Me.columnNif_Ordenante = New Global.System.Data.DataColumn("Nif_Ordenante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif_Ordenante)
            Me.columnCta_Bancaria = New Global.System.Data.DataColumn("Cta_Bancaria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCta_Bancaria)
            Me.columnSufijo = New Global.System.Data.DataColumn("Sufijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSufijo)
            Me.columnBIC = New Global.System.Data.DataColumn("BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIC)
            Me.columnCuenta_IBAN = New Global.System.Data.DataColumn("Cuenta_IBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_IBAN)
            Me.columnPersona_Juridica_Fisica = New Global.System.Data.DataColumn("Persona_Juridica_Fisica", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersona_Juridica_Fisica)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewMediosDePagosRow() As MediosDePagosRow
            Return CType(Me.NewRow,MediosDePagosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MediosDePagosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MediosDePagosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MediosDePagosRowChanged(Me, New MediosDePagosRowChangeEvent(CType(e.Row,MediosDePagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MediosDePagosRowChanging(Me, New MediosDePagosRowChangeEvent(CType(e.Row,MediosDePagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MediosDePagosRowDeleted(Me, New MediosDePagosRowChangeEvent(CType(e.Row,MediosDePagosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MediosDePagosRowDeleting(Me, New MediosDePagosRowChangeEvent(CType(e.Row,MediosDePagosRow), e.Action))
        End Sub

        Public Sub RemoveMediosDePagosRow(ByVal row As MediosDePagosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MediosDePagosRow
        Inherits Global.System.Data.DataRow

        Private tableMediosDePagos As MediosDePagosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMediosDePagos = CType(Me.Table,MediosDePagosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cuenta_Contable() As String
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.Cuenta_ContableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Contable' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.Cuenta_ContableColumn) = value
            End Set
        End Property

        Public Property Nombre_Ordenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.Nombre_OrdenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Ordenante' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.Nombre_OrdenanteColumn) = value
            End Set
        End Property

        Public Property Nif_Ordenante() As String
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.Nif_OrdenanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif_Ordenante' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.Nif_OrdenanteColumn) = value
            End Set
        End Property

        Public Property Cta_Bancaria() As String
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.Cta_BancariaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Bancaria' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.Cta_BancariaColumn) = value
            End Set
        End Property

        Public Property Sufijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.SufijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sufijo' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.SufijoColumn) = value
            End Set
        End Property

        Public Property BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIC' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.BICColumn) = value
            End Set
        End Property

        Public Property Cuenta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.Cuenta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_IBAN' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.Cuenta_IBANColumn) = value
            End Set
        End Property

        Public Property Persona_Juridica_Fisica() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMediosDePagos.Persona_Juridica_FisicaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Persona_Juridica_Fisica' in table 'MediosDePagos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMediosDePagos.Persona_Juridica_FisicaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMediosDePagos.DescripcionColumn)
        End Function
    End Class

    Public Class MediosDePagosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MediosDePagosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MediosDePagosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MediosDePagosRow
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
