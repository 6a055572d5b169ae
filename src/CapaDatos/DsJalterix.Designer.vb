Option Strict Off
Option Explicit On

' Typed DataSet DsJalterix: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsJalterix
    Inherits Global.System.Data.DataSet

    Private tableConfig_Jalterix As Config_JalterixDataTable
    Private tableCliente As ClienteDataTable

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
    Public ReadOnly Property Config_Jalterix() As Config_JalterixDataTable
        Get
            Return Me.tableConfig_Jalterix
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cliente() As ClienteDataTable
        Get
            Return Me.tableCliente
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
        Dim cln As DsJalterix = CType(MyBase.Clone,DsJalterix)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Jalterix = CType(MyBase.Tables("Config_Jalterix"),Config_JalterixDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Jalterix) Is Nothing) Then
                Me.tableConfig_Jalterix.InitVars
            End If
        End If
        Me.tableCliente = CType(MyBase.Tables("Cliente"),ClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCliente) Is Nothing) Then
                Me.tableCliente.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsJalterix"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsJalterix.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Jalterix = New Config_JalterixDataTable()
        MyBase.Tables.Add(Me.tableConfig_Jalterix)
        Me.tableCliente = New ClienteDataTable()
        MyBase.Tables.Add(Me.tableCliente)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_JalterixRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_JalterixRowChangeEvent)

    Partial Public Class Config_JalterixDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_JalterixRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivarJalterix As Global.System.Data.DataColumn

        Private columnIdEstablecimiento As Global.System.Data.DataColumn

        Private columnPluRegalo1 As Global.System.Data.DataColumn

        Private columnPluRegalo2 As Global.System.Data.DataColumn

        Private columnPluRegalo3 As Global.System.Data.DataColumn

        Private columnPluRegalo4 As Global.System.Data.DataColumn

        Private columnPluRegalo5 As Global.System.Data.DataColumn

        Private columnPluRegalo6 As Global.System.Data.DataColumn

        Private columnPluRegalo7 As Global.System.Data.DataColumn

        Private columnPluRegalo8 As Global.System.Data.DataColumn

        Private columnPluRegalo9 As Global.System.Data.DataColumn

        Private columnPluRegalo10 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Jalterix"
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

        Public ReadOnly Property ActivarJalterixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivarJalterix
            End Get
        End Property

        Public ReadOnly Property IdEstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEstablecimiento
            End Get
        End Property

        Public ReadOnly Property PluRegalo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo1
            End Get
        End Property

        Public ReadOnly Property PluRegalo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo2
            End Get
        End Property

        Public ReadOnly Property PluRegalo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo3
            End Get
        End Property

        Public ReadOnly Property PluRegalo4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo4
            End Get
        End Property

        Public ReadOnly Property PluRegalo5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo5
            End Get
        End Property

        Public ReadOnly Property PluRegalo6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo6
            End Get
        End Property

        Public ReadOnly Property PluRegalo7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo7
            End Get
        End Property

        Public ReadOnly Property PluRegalo8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo8
            End Get
        End Property

        Public ReadOnly Property PluRegalo9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo9
            End Get
        End Property

        Public ReadOnly Property PluRegalo10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPluRegalo10
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_JalterixRow
            Get
                Return CType(Me.Rows(index),Config_JalterixRow)
            End Get
        End Property

        Public Event Config_JalterixRowChanging As Config_JalterixRowChangeEventHandler

        Public Event Config_JalterixRowChanged As Config_JalterixRowChangeEventHandler

        Public Event Config_JalterixRowDeleting As Config_JalterixRowChangeEventHandler

        Public Event Config_JalterixRowDeleted As Config_JalterixRowChangeEventHandler

        Public Overloads Sub AddConfig_JalterixRow(ByVal row As Config_JalterixRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_JalterixRow(ByVal Codigo As Decimal, ByVal ActivarJalterix As Boolean, ByVal IdEstablecimiento As String, ByVal PluRegalo1 As Decimal, ByVal PluRegalo2 As Decimal, ByVal PluRegalo3 As Decimal, ByVal PluRegalo4 As Decimal, ByVal PluRegalo5 As Decimal, ByVal PluRegalo6 As Decimal, ByVal PluRegalo7 As Decimal, ByVal PluRegalo8 As Decimal, ByVal PluRegalo9 As Decimal, ByVal PluRegalo10 As Decimal) As Config_JalterixRow
            Dim rowConfig_JalterixRow As Config_JalterixRow = CType(Me.NewRow,Config_JalterixRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, ActivarJalterix, IdEstablecimiento, PluRegalo1, PluRegalo2, PluRegalo3, PluRegalo4, PluRegalo5, PluRegalo6, PluRegalo7, PluRegalo8, PluRegalo9, PluRegalo10}
            rowConfig_JalterixRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_JalterixRow)
            Return rowConfig_JalterixRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_JalterixRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_JalterixRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_JalterixDataTable = CType(MyBase.Clone,Config_JalterixDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_JalterixDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivarJalterix = MyBase.Columns("ActivarJalterix")
            Me.columnIdEstablecimiento = MyBase.Columns("IdEstablecimiento")
            Me.columnPluRegalo1 = MyBase.Columns("PluRegalo1")
            Me.columnPluRegalo2 = MyBase.Columns("PluRegalo2")
            Me.columnPluRegalo3 = MyBase.Columns("PluRegalo3")
            Me.columnPluRegalo4 = MyBase.Columns("PluRegalo4")
            Me.columnPluRegalo5 = MyBase.Columns("PluRegalo5")
            Me.columnPluRegalo6 = MyBase.Columns("PluRegalo6")
            Me.columnPluRegalo7 = MyBase.Columns("PluRegalo7")
            Me.columnPluRegalo8 = MyBase.Columns("PluRegalo8")
            Me.columnPluRegalo9 = MyBase.Columns("PluRegalo9")
            Me.columnPluRegalo10 = MyBase.Columns("PluRegalo10")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivarJalterix = New Global.System.Data.DataColumn("ActivarJalterix", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivarJalterix)
            Me.columnIdEstablecimiento = New Global.System.Data.DataColumn("IdEstablecimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEstablecimiento)
            Me.columnPluRegalo1 = New Global.System.Data.DataColumn("PluRegalo1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo1)
            Me.columnPluRegalo2 = New Global.System.Data.DataColumn("PluRegalo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo2)
            Me.columnPluRegalo3 = New Global.System.Data.DataColumn("PluRegalo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo3)
            Me.columnPluRegalo4 = New Global.System.Data.DataColumn("PluRegalo4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo4)
            Me.columnPluRegalo5 = New Global.System.Data.DataColumn("PluRegalo5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo5)
            Me.columnPluRegalo6 = New Global.System.Data.DataColumn("PluRegalo6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo6)
            Me.columnPluRegalo7 = New Global.System.Data.DataColumn("PluRegalo7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo7)
            Me.columnPluRegalo8 = New Global.System.Data.DataColumn("PluRegalo8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo8)
            Me.columnPluRegalo9 = New Global.System.Data.DataColumn("PluRegalo9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo9)
            Me.columnPluRegalo10 = New Global.System.Data.DataColumn("PluRegalo10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPluRegalo10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_JalterixRow() As Config_JalterixRow
            Return CType(Me.NewRow,Config_JalterixRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_JalterixRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_JalterixRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_JalterixRowChanged(Me, New Config_JalterixRowChangeEvent(CType(e.Row,Config_JalterixRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_JalterixRowChanging(Me, New Config_JalterixRowChangeEvent(CType(e.Row,Config_JalterixRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_JalterixRowDeleted(Me, New Config_JalterixRowChangeEvent(CType(e.Row,Config_JalterixRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_JalterixRowDeleting(Me, New Config_JalterixRowChangeEvent(CType(e.Row,Config_JalterixRow), e.Action))
        End Sub

        Public Sub RemoveConfig_JalterixRow(ByVal row As Config_JalterixRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_JalterixRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Jalterix As Config_JalterixDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Jalterix = CType(Me.Table,Config_JalterixDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.CodigoColumn) = value
            End Set
        End Property

        Public Property ActivarJalterix() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.ActivarJalterixColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActivarJalterix' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.ActivarJalterixColumn) = value
            End Set
        End Property

        Public Property IdEstablecimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.IdEstablecimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdEstablecimiento' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.IdEstablecimientoColumn) = value
            End Set
        End Property

        Public Property PluRegalo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo1' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo1Column) = value
            End Set
        End Property

        Public Property PluRegalo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo2' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo2Column) = value
            End Set
        End Property

        Public Property PluRegalo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo3' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo3Column) = value
            End Set
        End Property

        Public Property PluRegalo4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo4' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo4Column) = value
            End Set
        End Property

        Public Property PluRegalo5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo5' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo5Column) = value
            End Set
        End Property

        Public Property PluRegalo6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo6' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo6Column) = value
            End Set
        End Property

        Public Property PluRegalo7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo7' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo7Column) = value
            End Set
        End Property

        Public Property PluRegalo8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo8' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo8Column) = value
            End Set
        End Property

        Public Property PluRegalo9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo9' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo9Column) = value
            End Set
        End Property

        Public Property PluRegalo10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Jalterix.PluRegalo10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PluRegalo10' in table 'Config_Jalterix' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Jalterix.PluRegalo10Column) = value
            End Set
        End Property
    End Class

    Public Class Config_JalterixRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_JalterixRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_JalterixRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_JalterixRow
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
    Public Delegate Sub ClienteRowChangeEventHandler(ByVal sender As Object, ByVal e As ClienteRowChangeEvent)

    Partial Public Class ClienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClienteRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cliente"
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

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ClienteRow
            Get
                Return CType(Me.Rows(index),ClienteRow)
            End Get
        End Property

        Public Event ClienteRowChanging As ClienteRowChangeEventHandler

        Public Event ClienteRowChanged As ClienteRowChangeEventHandler

        Public Event ClienteRowDeleting As ClienteRowChangeEventHandler

        Public Event ClienteRowDeleted As ClienteRowChangeEventHandler

        Public Overloads Sub AddClienteRow(ByVal row As ClienteRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddClienteRow(ByVal Codigo As String, ByVal Nombre As String) As ClienteRow
            Dim rowClienteRow As ClienteRow = CType(Me.NewRow,ClienteRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre}
            rowClienteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClienteRow)
            Return rowClienteRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As String) As ClienteRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ClienteRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClienteDataTable = CType(MyBase.Clone,ClienteDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClienteDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewClienteRow() As ClienteRow
            Return CType(Me.NewRow,ClienteRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClienteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClienteRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ClienteRowChanged(Me, New ClienteRowChangeEvent(CType(e.Row,ClienteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ClienteRowChanging(Me, New ClienteRowChangeEvent(CType(e.Row,ClienteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ClienteRowDeleted(Me, New ClienteRowChangeEvent(CType(e.Row,ClienteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ClienteRowDeleting(Me, New ClienteRowChangeEvent(CType(e.Row,ClienteRow), e.Action))
        End Sub

        Public Sub RemoveClienteRow(ByVal row As ClienteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ClienteRow
        Inherits Global.System.Data.DataRow
        Private tableCliente As ClienteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCliente = CType(Me.Table,ClienteDataTable)
        End Sub

        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCliente.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCliente.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableCliente.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableCliente.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableCliente.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Cliente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCliente.NombreColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableCliente.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableCliente.NombreColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ClienteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ClienteRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ClienteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ClienteRow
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
