Option Strict Off
Option Explicit On

' Typed DataSet DsPlantillas_TyC: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPlantillas_TyC
    Inherits Global.System.Data.DataSet

    Private tablePlantilla_TyC_Cabecera As Plantilla_TyC_CabeceraDataTable
    Private tablePlantilla_TyC_Lineas_Dimension1 As Plantilla_TyC_Lineas_Dimension1DataTable
    Private tablePlantilla_TyC_Lineas_Dimension2 As Plantilla_TyC_Lineas_Dimension2DataTable
    Private tablePlantilla_TyC_Lineas_Dimension3 As Plantilla_TyC_Lineas_Dimension3DataTable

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
    Public ReadOnly Property Plantilla_TyC_Cabecera() As Plantilla_TyC_CabeceraDataTable
        Get
            Return Me.tablePlantilla_TyC_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Plantilla_TyC_Lineas_Dimension1() As Plantilla_TyC_Lineas_Dimension1DataTable
        Get
            Return Me.tablePlantilla_TyC_Lineas_Dimension1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Plantilla_TyC_Lineas_Dimension2() As Plantilla_TyC_Lineas_Dimension2DataTable
        Get
            Return Me.tablePlantilla_TyC_Lineas_Dimension2
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Plantilla_TyC_Lineas_Dimension3() As Plantilla_TyC_Lineas_Dimension3DataTable
        Get
            Return Me.tablePlantilla_TyC_Lineas_Dimension3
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
        Dim cln As DsPlantillas_TyC = CType(MyBase.Clone,DsPlantillas_TyC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePlantilla_TyC_Cabecera = CType(MyBase.Tables("Plantilla_TyC_Cabecera"),Plantilla_TyC_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantilla_TyC_Cabecera) Is Nothing) Then
                Me.tablePlantilla_TyC_Cabecera.InitVars
            End If
        End If
        Me.tablePlantilla_TyC_Lineas_Dimension1 = CType(MyBase.Tables("Plantilla_TyC_Lineas_Dimension1"),Plantilla_TyC_Lineas_Dimension1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantilla_TyC_Lineas_Dimension1) Is Nothing) Then
                Me.tablePlantilla_TyC_Lineas_Dimension1.InitVars
            End If
        End If
        Me.tablePlantilla_TyC_Lineas_Dimension2 = CType(MyBase.Tables("Plantilla_TyC_Lineas_Dimension2"),Plantilla_TyC_Lineas_Dimension2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantilla_TyC_Lineas_Dimension2) Is Nothing) Then
                Me.tablePlantilla_TyC_Lineas_Dimension2.InitVars
            End If
        End If
        Me.tablePlantilla_TyC_Lineas_Dimension3 = CType(MyBase.Tables("Plantilla_TyC_Lineas_Dimension3"),Plantilla_TyC_Lineas_Dimension3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantilla_TyC_Lineas_Dimension3) Is Nothing) Then
                Me.tablePlantilla_TyC_Lineas_Dimension3.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPlantillas_TyC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPlantillas_TyC.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePlantilla_TyC_Cabecera = New Plantilla_TyC_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePlantilla_TyC_Cabecera)
        Me.tablePlantilla_TyC_Lineas_Dimension1 = New Plantilla_TyC_Lineas_Dimension1DataTable()
        MyBase.Tables.Add(Me.tablePlantilla_TyC_Lineas_Dimension1)
        Me.tablePlantilla_TyC_Lineas_Dimension2 = New Plantilla_TyC_Lineas_Dimension2DataTable()
        MyBase.Tables.Add(Me.tablePlantilla_TyC_Lineas_Dimension2)
        Me.tablePlantilla_TyC_Lineas_Dimension3 = New Plantilla_TyC_Lineas_Dimension3DataTable()
        MyBase.Tables.Add(Me.tablePlantilla_TyC_Lineas_Dimension3)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Plantilla_TyC_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Plantilla_TyC_CabeceraRowChangeEvent)

    Partial Public Class Plantilla_TyC_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantilla_TyC_CabeceraRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnNombre_Definicion1 As Global.System.Data.DataColumn

        Private columnDefinicion1_Activada As Global.System.Data.DataColumn

        Private columnNombre_Definicion2 As Global.System.Data.DataColumn

        Private columnDefinicion2_Activada As Global.System.Data.DataColumn

        Private columnNombre_Definicion3 As Global.System.Data.DataColumn

        Private columnDefinicion3_Activada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Plantilla_TyC_Cabecera"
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

        Public ReadOnly Property Nombre_Definicion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Definicion1
            End Get
        End Property

        Public ReadOnly Property Definicion1_ActivadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefinicion1_Activada
            End Get
        End Property

        Public ReadOnly Property Nombre_Definicion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Definicion2
            End Get
        End Property

        Public ReadOnly Property Definicion2_ActivadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefinicion2_Activada
            End Get
        End Property

        Public ReadOnly Property Nombre_Definicion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Definicion3
            End Get
        End Property

        Public ReadOnly Property Definicion3_ActivadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefinicion3_Activada
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantilla_TyC_CabeceraRow
            Get
                Return CType(Me.Rows(index),Plantilla_TyC_CabeceraRow)
            End Get
        End Property

        Public Event Plantilla_TyC_CabeceraRowChanging As Plantilla_TyC_CabeceraRowChangeEventHandler

        Public Event Plantilla_TyC_CabeceraRowChanged As Plantilla_TyC_CabeceraRowChangeEventHandler

        Public Event Plantilla_TyC_CabeceraRowDeleting As Plantilla_TyC_CabeceraRowChangeEventHandler

        Public Event Plantilla_TyC_CabeceraRowDeleted As Plantilla_TyC_CabeceraRowChangeEventHandler

        Public Overloads Sub AddPlantilla_TyC_CabeceraRow(ByVal row As Plantilla_TyC_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPlantilla_TyC_CabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Nombre_Definicion1 As String, ByVal Definicion1_Activada As Boolean, ByVal Nombre_Definicion2 As String, ByVal Definicion2_Activada As Boolean, ByVal Nombre_Definicion3 As String, ByVal Definicion3_Activada As Boolean) As Plantilla_TyC_CabeceraRow
            Dim rowPlantilla_TyC_CabeceraRow As Plantilla_TyC_CabeceraRow = CType(Me.NewRow,Plantilla_TyC_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Nombre_Definicion1, Definicion1_Activada, Nombre_Definicion2, Definicion2_Activada, Nombre_Definicion3, Definicion3_Activada}
            rowPlantilla_TyC_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantilla_TyC_CabeceraRow)
            Return rowPlantilla_TyC_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Plantilla_TyC_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Plantilla_TyC_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantilla_TyC_CabeceraDataTable = CType(MyBase.Clone,Plantilla_TyC_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantilla_TyC_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNombre_Definicion1 = MyBase.Columns("Nombre_Definicion1")
            Me.columnDefinicion1_Activada = MyBase.Columns("Definicion1_Activada")
            Me.columnNombre_Definicion2 = MyBase.Columns("Nombre_Definicion2")
            Me.columnDefinicion2_Activada = MyBase.Columns("Definicion2_Activada")
            Me.columnNombre_Definicion3 = MyBase.Columns("Nombre_Definicion3")
            Me.columnDefinicion3_Activada = MyBase.Columns("Definicion3_Activada")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNombre_Definicion1 = New Global.System.Data.DataColumn("Nombre_Definicion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Definicion1)
            Me.columnDefinicion1_Activada = New Global.System.Data.DataColumn("Definicion1_Activada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefinicion1_Activada)
            Me.columnNombre_Definicion2 = New Global.System.Data.DataColumn("Nombre_Definicion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Definicion2)
            Me.columnDefinicion2_Activada = New Global.System.Data.DataColumn("Definicion2_Activada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefinicion2_Activada)
            Me.columnNombre_Definicion3 = New Global.System.Data.DataColumn("Nombre_Definicion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Definicion3)
            Me.columnDefinicion3_Activada = New Global.System.Data.DataColumn("Definicion3_Activada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefinicion3_Activada)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewPlantilla_TyC_CabeceraRow() As Plantilla_TyC_CabeceraRow
            Return CType(Me.NewRow,Plantilla_TyC_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantilla_TyC_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantilla_TyC_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantilla_TyC_CabeceraRowChanged(Me, New Plantilla_TyC_CabeceraRowChangeEvent(CType(e.Row,Plantilla_TyC_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantilla_TyC_CabeceraRowChanging(Me, New Plantilla_TyC_CabeceraRowChangeEvent(CType(e.Row,Plantilla_TyC_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantilla_TyC_CabeceraRowDeleted(Me, New Plantilla_TyC_CabeceraRowChangeEvent(CType(e.Row,Plantilla_TyC_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantilla_TyC_CabeceraRowDeleting(Me, New Plantilla_TyC_CabeceraRowChangeEvent(CType(e.Row,Plantilla_TyC_CabeceraRow), e.Action))
        End Sub

        Public Sub RemovePlantilla_TyC_CabeceraRow(ByVal row As Plantilla_TyC_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantilla_TyC_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tablePlantilla_TyC_Cabecera As Plantilla_TyC_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantilla_TyC_Cabecera = CType(Me.Table,Plantilla_TyC_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Plantilla_TyC_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Plantilla_TyC_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Property Nombre_Definicion1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Cabecera.Nombre_Definicion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Definicion1' in table 'Plantilla_TyC_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Cabecera.Nombre_Definicion1Column) = value
            End Set
        End Property

        Public Property Definicion1_Activada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Cabecera.Definicion1_ActivadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Definicion1_Activada' in table 'Plantilla_TyC_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Cabecera.Definicion1_ActivadaColumn) = value
            End Set
        End Property

        Public Property Nombre_Definicion2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Cabecera.Nombre_Definicion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Definicion2' in table 'Plantilla_TyC_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Cabecera.Nombre_Definicion2Column) = value
            End Set
        End Property

        Public Property Definicion2_Activada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Cabecera.Definicion2_ActivadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Definicion2_Activada' in table 'Plantilla_TyC_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Cabecera.Definicion2_ActivadaColumn) = value
            End Set
        End Property

        Public Property Nombre_Definicion3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Cabecera.Nombre_Definicion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Definicion3' in table 'Plantilla_TyC_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Cabecera.Nombre_Definicion3Column) = value
            End Set
        End Property

        Public Property Definicion3_Activada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Cabecera.Definicion3_ActivadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Definicion3_Activada' in table 'Plantilla_TyC_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Cabecera.Definicion3_ActivadaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Cabecera.DescripcionColumn)
        End Function
    End Class

    Public Class Plantilla_TyC_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Plantilla_TyC_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Plantilla_TyC_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Plantilla_TyC_CabeceraRow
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
    Public Delegate Sub Plantilla_TyC_Lineas_Dimension1RowChangeEventHandler(ByVal sender As Object, ByVal e As Plantilla_TyC_Lineas_Dimension1RowChangeEvent)

    Partial Public Class Plantilla_TyC_Lineas_Dimension1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantilla_TyC_Lineas_Dimension1Row)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Plantilla_TyC_Lineas_Dimension1"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantilla_TyC_Lineas_Dimension1Row
            Get
                Return CType(Me.Rows(index),Plantilla_TyC_Lineas_Dimension1Row)
            End Get
        End Property

        Public Event Plantilla_TyC_Lineas_Dimension1RowChanging As Plantilla_TyC_Lineas_Dimension1RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension1RowChanged As Plantilla_TyC_Lineas_Dimension1RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension1RowDeleting As Plantilla_TyC_Lineas_Dimension1RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension1RowDeleted As Plantilla_TyC_Lineas_Dimension1RowChangeEventHandler

        Public Overloads Sub AddPlantilla_TyC_Lineas_Dimension1Row(ByVal row As Plantilla_TyC_Lineas_Dimension1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPlantilla_TyC_Lineas_Dimension1Row(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String) As Plantilla_TyC_Lineas_Dimension1Row
            Dim rowPlantilla_TyC_Lineas_Dimension1Row As Plantilla_TyC_Lineas_Dimension1Row = CType(Me.NewRow,Plantilla_TyC_Lineas_Dimension1Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Descripcion}
            rowPlantilla_TyC_Lineas_Dimension1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantilla_TyC_Lineas_Dimension1Row)
            Return rowPlantilla_TyC_Lineas_Dimension1Row
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Plantilla_TyC_Lineas_Dimension1Row
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Plantilla_TyC_Lineas_Dimension1Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantilla_TyC_Lineas_Dimension1DataTable = CType(MyBase.Clone,Plantilla_TyC_Lineas_Dimension1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantilla_TyC_Lineas_Dimension1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPlantilla_TyC_Lineas_Dimension1Row() As Plantilla_TyC_Lineas_Dimension1Row
            Return CType(Me.NewRow,Plantilla_TyC_Lineas_Dimension1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantilla_TyC_Lineas_Dimension1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantilla_TyC_Lineas_Dimension1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension1RowChanged(Me, New Plantilla_TyC_Lineas_Dimension1RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension1RowChanging(Me, New Plantilla_TyC_Lineas_Dimension1RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension1RowDeleted(Me, New Plantilla_TyC_Lineas_Dimension1RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension1RowDeleting(Me, New Plantilla_TyC_Lineas_Dimension1RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension1Row), e.Action))
        End Sub

        Public Sub RemovePlantilla_TyC_Lineas_Dimension1Row(ByVal row As Plantilla_TyC_Lineas_Dimension1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantilla_TyC_Lineas_Dimension1Row
        Inherits Global.System.Data.DataRow
        Private tablePlantilla_TyC_Lineas_Dimension1 As Plantilla_TyC_Lineas_Dimension1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantilla_TyC_Lineas_Dimension1 = CType(Me.Table,Plantilla_TyC_Lineas_Dimension1DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension1.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Plantilla_TyC_Lineas_Dimension1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension1.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension1.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension1.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension1.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Plantilla_TyC_Lineas_Dimension1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension1.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension1.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension1.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension1.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Plantilla_TyC_Lineas_Dimension1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension1.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension1.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension1.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Plantilla_TyC_Lineas_Dimension1RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Plantilla_TyC_Lineas_Dimension1Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Plantilla_TyC_Lineas_Dimension1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Plantilla_TyC_Lineas_Dimension1Row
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

    Public Delegate Sub Plantilla_TyC_Lineas_Dimension2RowChangeEventHandler(ByVal sender As Object, ByVal e As Plantilla_TyC_Lineas_Dimension2RowChangeEvent)

    Partial Public Class Plantilla_TyC_Lineas_Dimension2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantilla_TyC_Lineas_Dimension2Row)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Plantilla_TyC_Lineas_Dimension2"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantilla_TyC_Lineas_Dimension2Row
            Get
                Return CType(Me.Rows(index),Plantilla_TyC_Lineas_Dimension2Row)
            End Get
        End Property

        Public Event Plantilla_TyC_Lineas_Dimension2RowChanging As Plantilla_TyC_Lineas_Dimension2RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension2RowChanged As Plantilla_TyC_Lineas_Dimension2RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension2RowDeleting As Plantilla_TyC_Lineas_Dimension2RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension2RowDeleted As Plantilla_TyC_Lineas_Dimension2RowChangeEventHandler

        Public Overloads Sub AddPlantilla_TyC_Lineas_Dimension2Row(ByVal row As Plantilla_TyC_Lineas_Dimension2Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPlantilla_TyC_Lineas_Dimension2Row(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String) As Plantilla_TyC_Lineas_Dimension2Row
            Dim rowPlantilla_TyC_Lineas_Dimension2Row As Plantilla_TyC_Lineas_Dimension2Row = CType(Me.NewRow,Plantilla_TyC_Lineas_Dimension2Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Descripcion}
            rowPlantilla_TyC_Lineas_Dimension2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantilla_TyC_Lineas_Dimension2Row)
            Return rowPlantilla_TyC_Lineas_Dimension2Row
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Plantilla_TyC_Lineas_Dimension2Row
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Plantilla_TyC_Lineas_Dimension2Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantilla_TyC_Lineas_Dimension2DataTable = CType(MyBase.Clone,Plantilla_TyC_Lineas_Dimension2DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantilla_TyC_Lineas_Dimension2DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPlantilla_TyC_Lineas_Dimension2Row() As Plantilla_TyC_Lineas_Dimension2Row
            Return CType(Me.NewRow,Plantilla_TyC_Lineas_Dimension2Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantilla_TyC_Lineas_Dimension2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantilla_TyC_Lineas_Dimension2Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension2RowChanged(Me, New Plantilla_TyC_Lineas_Dimension2RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension2RowChanging(Me, New Plantilla_TyC_Lineas_Dimension2RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension2RowDeleted(Me, New Plantilla_TyC_Lineas_Dimension2RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension2RowDeleting(Me, New Plantilla_TyC_Lineas_Dimension2RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension2Row), e.Action))
        End Sub

        Public Sub RemovePlantilla_TyC_Lineas_Dimension2Row(ByVal row As Plantilla_TyC_Lineas_Dimension2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantilla_TyC_Lineas_Dimension2Row
        Inherits Global.System.Data.DataRow
        Private tablePlantilla_TyC_Lineas_Dimension2 As Plantilla_TyC_Lineas_Dimension2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantilla_TyC_Lineas_Dimension2 = CType(Me.Table,Plantilla_TyC_Lineas_Dimension2DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension2.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Plantilla_TyC_Lineas_Dimension2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension2.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension2.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension2.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension2.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Plantilla_TyC_Lineas_Dimension2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension2.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension2.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension2.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension2.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Plantilla_TyC_Lineas_Dimension2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension2.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension2.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension2.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Plantilla_TyC_Lineas_Dimension2RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Plantilla_TyC_Lineas_Dimension2Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Plantilla_TyC_Lineas_Dimension2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Plantilla_TyC_Lineas_Dimension2Row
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

    Public Delegate Sub Plantilla_TyC_Lineas_Dimension3RowChangeEventHandler(ByVal sender As Object, ByVal e As Plantilla_TyC_Lineas_Dimension3RowChangeEvent)

    Partial Public Class Plantilla_TyC_Lineas_Dimension3DataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantilla_TyC_Lineas_Dimension3Row)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Plantilla_TyC_Lineas_Dimension3"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantilla_TyC_Lineas_Dimension3Row
            Get
                Return CType(Me.Rows(index),Plantilla_TyC_Lineas_Dimension3Row)
            End Get
        End Property

        Public Event Plantilla_TyC_Lineas_Dimension3RowChanging As Plantilla_TyC_Lineas_Dimension3RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension3RowChanged As Plantilla_TyC_Lineas_Dimension3RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension3RowDeleting As Plantilla_TyC_Lineas_Dimension3RowChangeEventHandler

        Public Event Plantilla_TyC_Lineas_Dimension3RowDeleted As Plantilla_TyC_Lineas_Dimension3RowChangeEventHandler

        Public Overloads Sub AddPlantilla_TyC_Lineas_Dimension3Row(ByVal row As Plantilla_TyC_Lineas_Dimension3Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPlantilla_TyC_Lineas_Dimension3Row(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String) As Plantilla_TyC_Lineas_Dimension3Row
            Dim rowPlantilla_TyC_Lineas_Dimension3Row As Plantilla_TyC_Lineas_Dimension3Row = CType(Me.NewRow,Plantilla_TyC_Lineas_Dimension3Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Descripcion}
            rowPlantilla_TyC_Lineas_Dimension3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantilla_TyC_Lineas_Dimension3Row)
            Return rowPlantilla_TyC_Lineas_Dimension3Row
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Plantilla_TyC_Lineas_Dimension3Row
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Plantilla_TyC_Lineas_Dimension3Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantilla_TyC_Lineas_Dimension3DataTable = CType(MyBase.Clone,Plantilla_TyC_Lineas_Dimension3DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantilla_TyC_Lineas_Dimension3DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPlantilla_TyC_Lineas_Dimension3Row() As Plantilla_TyC_Lineas_Dimension3Row
            Return CType(Me.NewRow,Plantilla_TyC_Lineas_Dimension3Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantilla_TyC_Lineas_Dimension3Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantilla_TyC_Lineas_Dimension3Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension3RowChanged(Me, New Plantilla_TyC_Lineas_Dimension3RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension3RowChanging(Me, New Plantilla_TyC_Lineas_Dimension3RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension3RowDeleted(Me, New Plantilla_TyC_Lineas_Dimension3RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantilla_TyC_Lineas_Dimension3RowDeleting(Me, New Plantilla_TyC_Lineas_Dimension3RowChangeEvent(CType(e.Row,Plantilla_TyC_Lineas_Dimension3Row), e.Action))
        End Sub

        Public Sub RemovePlantilla_TyC_Lineas_Dimension3Row(ByVal row As Plantilla_TyC_Lineas_Dimension3Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantilla_TyC_Lineas_Dimension3Row
        Inherits Global.System.Data.DataRow
        Private tablePlantilla_TyC_Lineas_Dimension3 As Plantilla_TyC_Lineas_Dimension3DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantilla_TyC_Lineas_Dimension3 = CType(Me.Table,Plantilla_TyC_Lineas_Dimension3DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension3.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Plantilla_TyC_Lineas_Dimension3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension3.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension3.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension3.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension3.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Plantilla_TyC_Lineas_Dimension3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension3.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension3.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension3.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_TyC_Lineas_Dimension3.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Plantilla_TyC_Lineas_Dimension3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_TyC_Lineas_Dimension3.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_TyC_Lineas_Dimension3.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePlantilla_TyC_Lineas_Dimension3.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Plantilla_TyC_Lineas_Dimension3RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Plantilla_TyC_Lineas_Dimension3Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Plantilla_TyC_Lineas_Dimension3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Plantilla_TyC_Lineas_Dimension3Row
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
