Option Strict Off
Option Explicit On

' Typed DataSet DsConceptosCaja, written in the designer's own shape;
' its tables and columns are those FormsBasicos's ConceptosCajaForm bind and read.

Partial Public Class DsConceptosCaja
    Inherits Global.System.Data.DataSet

    Private tableConceptos_Caja As Conceptos_CajaDataTable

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
    Public ReadOnly Property Conceptos_Caja() As Conceptos_CajaDataTable
        Get
            Return Me.tableConceptos_Caja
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
        Dim cln As DsConceptosCaja = CType(MyBase.Clone,DsConceptosCaja)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConceptos_Caja = CType(MyBase.Tables("Conceptos_Caja"),Conceptos_CajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConceptos_Caja) Is Nothing) Then
                Me.tableConceptos_Caja.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConceptosCaja"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConceptosCaja.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConceptos_Caja = New Conceptos_CajaDataTable()
        MyBase.Tables.Add(Me.tableConceptos_Caja)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Conceptos_CajaRowChangeEventHandler(ByVal sender As Object, ByVal e As Conceptos_CajaRowChangeEvent)

    Partial Public Class Conceptos_CajaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Conceptos_CajaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnConcepto As Global.System.Data.DataColumn

        Private columnDescripcion_Apunte As Global.System.Data.DataColumn

        Private columnOpcion_Concepto As Global.System.Data.DataColumn

        Private columnFP_Defecto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Conceptos_Caja"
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

        Public ReadOnly Property ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConcepto
            End Get
        End Property

        Public ReadOnly Property Descripcion_ApunteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Apunte
            End Get
        End Property

        Public ReadOnly Property Opcion_ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Concepto
            End Get
        End Property

        Public ReadOnly Property FP_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFP_Defecto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Conceptos_CajaRow
            Get
                Return CType(Me.Rows(index),Conceptos_CajaRow)
            End Get
        End Property

        Public Event Conceptos_CajaRowChanging As Conceptos_CajaRowChangeEventHandler

        Public Event Conceptos_CajaRowChanged As Conceptos_CajaRowChangeEventHandler

        Public Event Conceptos_CajaRowDeleting As Conceptos_CajaRowChangeEventHandler

        Public Event Conceptos_CajaRowDeleted As Conceptos_CajaRowChangeEventHandler

        Public Overloads Sub AddConceptos_CajaRow(ByVal row As Conceptos_CajaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConceptos_CajaRow(ByVal Codigo As Decimal, ByVal Concepto As String, ByVal Descripcion_Apunte As String, ByVal Opcion_Concepto As Decimal, ByVal FP_Defecto As Decimal) As Conceptos_CajaRow
            Dim rowConceptos_CajaRow As Conceptos_CajaRow = CType(Me.NewRow,Conceptos_CajaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Concepto, Descripcion_Apunte, Opcion_Concepto, FP_Defecto}
            rowConceptos_CajaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConceptos_CajaRow)
            Return rowConceptos_CajaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Conceptos_CajaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Conceptos_CajaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Conceptos_CajaDataTable = CType(MyBase.Clone,Conceptos_CajaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Conceptos_CajaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnConcepto = MyBase.Columns("Concepto")
            Me.columnDescripcion_Apunte = MyBase.Columns("Descripcion_Apunte")
            Me.columnOpcion_Concepto = MyBase.Columns("Opcion_Concepto")
            Me.columnFP_Defecto = MyBase.Columns("FP_Defecto")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnConcepto = New Global.System.Data.DataColumn("Concepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConcepto)
            Me.columnDescripcion_Apunte = New Global.System.Data.DataColumn("Descripcion_Apunte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Apunte)
            Me.columnOpcion_Concepto = New Global.System.Data.DataColumn("Opcion_Concepto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion_Concepto)
            Me.columnFP_Defecto = New Global.System.Data.DataColumn("FP_Defecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFP_Defecto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewConceptos_CajaRow() As Conceptos_CajaRow
            Return CType(Me.NewRow,Conceptos_CajaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Conceptos_CajaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Conceptos_CajaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Conceptos_CajaRowChanged(Me, New Conceptos_CajaRowChangeEvent(CType(e.Row,Conceptos_CajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Conceptos_CajaRowChanging(Me, New Conceptos_CajaRowChangeEvent(CType(e.Row,Conceptos_CajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Conceptos_CajaRowDeleted(Me, New Conceptos_CajaRowChangeEvent(CType(e.Row,Conceptos_CajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Conceptos_CajaRowDeleting(Me, New Conceptos_CajaRowChangeEvent(CType(e.Row,Conceptos_CajaRow), e.Action))
        End Sub

        Public Sub RemoveConceptos_CajaRow(ByVal row As Conceptos_CajaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Conceptos_CajaRow
        Inherits Global.System.Data.DataRow

        Private tableConceptos_Caja As Conceptos_CajaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConceptos_Caja = CType(Me.Table,Conceptos_CajaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableConceptos_Caja.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableConceptos_Caja.CodigoColumn) = value
            End Set
        End Property

        Public Property Concepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableConceptos_Caja.ConceptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Concepto' in table 'Conceptos_Caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConceptos_Caja.ConceptoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Apunte() As String
            Get
                Try 
                    Return CType(Me(Me.tableConceptos_Caja.Descripcion_ApunteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Apunte' in table 'Conceptos_Caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConceptos_Caja.Descripcion_ApunteColumn) = value
            End Set
        End Property

        Public Property Opcion_Concepto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConceptos_Caja.Opcion_ConceptoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Concepto' in table 'Conceptos_Caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConceptos_Caja.Opcion_ConceptoColumn) = value
            End Set
        End Property

        Public Property FP_Defecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConceptos_Caja.FP_DefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FP_Defecto' in table 'Conceptos_Caja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConceptos_Caja.FP_DefectoColumn) = value
            End Set
        End Property

        Public Function IsConceptoNull() As Boolean
            Return Me.IsNull(Me.tableConceptos_Caja.ConceptoColumn)
        End Function

        Public Sub SetConceptoNull()
            Me(Me.tableConceptos_Caja.ConceptoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_ApunteNull() As Boolean
            Return Me.IsNull(Me.tableConceptos_Caja.Descripcion_ApunteColumn)
        End Function

        Public Sub SetDescripcion_ApunteNull()
            Me(Me.tableConceptos_Caja.Descripcion_ApunteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsOpcion_ConceptoNull() As Boolean
            Return Me.IsNull(Me.tableConceptos_Caja.Opcion_ConceptoColumn)
        End Function

        Public Sub SetOpcion_ConceptoNull()
            Me(Me.tableConceptos_Caja.Opcion_ConceptoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFP_DefectoNull() As Boolean
            Return Me.IsNull(Me.tableConceptos_Caja.FP_DefectoColumn)
        End Function

        Public Sub SetFP_DefectoNull()
            Me(Me.tableConceptos_Caja.FP_DefectoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Conceptos_CajaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Conceptos_CajaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Conceptos_CajaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Conceptos_CajaRow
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
