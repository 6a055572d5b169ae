Option Strict Off
Option Explicit On

' Typed DataSet DsPlantilla_ArtBal: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPlantilla_ArtBal
    Inherits Global.System.Data.DataSet

    Private tablePlantilla_ArtBal As Plantilla_ArtBalDataTable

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
    Public ReadOnly Property Plantilla_ArtBal() As Plantilla_ArtBalDataTable
        Get
            Return Me.tablePlantilla_ArtBal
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
        Dim cln As DsPlantilla_ArtBal = CType(MyBase.Clone,DsPlantilla_ArtBal)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePlantilla_ArtBal = CType(MyBase.Tables("Plantilla_ArtBal"),Plantilla_ArtBalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantilla_ArtBal) Is Nothing) Then
                Me.tablePlantilla_ArtBal.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPlantilla_ArtBal"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPlantilla_ArtBal.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePlantilla_ArtBal = New Plantilla_ArtBalDataTable()
        MyBase.Tables.Add(Me.tablePlantilla_ArtBal)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Plantilla_ArtBalRowChangeEventHandler(ByVal sender As Object, ByVal e As Plantilla_ArtBalRowChangeEvent)

    Partial Public Class Plantilla_ArtBalDataTable
        Inherits Global.System.Data.TypedTableBase(Of Plantilla_ArtBalRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnRuta As Global.System.Data.DataColumn

        Private columnNombre_Fichero As Global.System.Data.DataColumn

        Private columnDep_Inicial As Global.System.Data.DataColumn

        Private columnDep_Final As Global.System.Data.DataColumn

        Private columnArt_Ini As Global.System.Data.DataColumn

        Private columnArt_Fin As Global.System.Data.DataColumn

        Private columnSolo_Articulos_Peso As Global.System.Data.DataColumn

        Private columnSeparador As Global.System.Data.DataColumn

        Private columnEliminar_Blancos As Global.System.Data.DataColumn

        Private columnCodigo_Art As Global.System.Data.DataColumn

        Private columnDescripcion_Art As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        Private columnIva_Compra As Global.System.Data.DataColumn

        Private columnInventariable As Global.System.Data.DataColumn

        Private columnDep_Venta As Global.System.Data.DataColumn

        Private columnDesc_Abreviada As Global.System.Data.DataColumn

        Private columnDesc_Ticket As Global.System.Data.DataColumn

        Private columnDesc_Display As Global.System.Data.DataColumn

        Private columnDesc_Graf1 As Global.System.Data.DataColumn

        Private columnDesc_Graf2 As Global.System.Data.DataColumn

        Private columnPVP1 As Global.System.Data.DataColumn

        Private columnPVP2 As Global.System.Data.DataColumn

        Private columnPVP3 As Global.System.Data.DataColumn

        Private columnPVP4 As Global.System.Data.DataColumn

        Private columnPVP5 As Global.System.Data.DataColumn

        Private columnIva_Venta As Global.System.Data.DataColumn

        Private columnCompa_Classic As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Plantilla_ArtBal"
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

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property Nombre_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fichero
            End Get
        End Property

        Public ReadOnly Property Dep_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDep_Inicial
            End Get
        End Property

        Public ReadOnly Property Dep_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDep_Final
            End Get
        End Property

        Public ReadOnly Property Art_IniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt_Ini
            End Get
        End Property

        Public ReadOnly Property Art_FinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArt_Fin
            End Get
        End Property

        Public ReadOnly Property Solo_Articulos_PesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSolo_Articulos_Peso
            End Get
        End Property

        Public ReadOnly Property SeparadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparador
            End Get
        End Property

        Public ReadOnly Property Eliminar_BlancosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEliminar_Blancos
            End Get
        End Property

        Public ReadOnly Property Codigo_ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Art
            End Get
        End Property

        Public ReadOnly Property Descripcion_ArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Art
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        Public ReadOnly Property Iva_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Compra
            End Get
        End Property

        Public ReadOnly Property InventariableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInventariable
            End Get
        End Property

        Public ReadOnly Property Dep_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDep_Venta
            End Get
        End Property

        Public ReadOnly Property Desc_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Abreviada
            End Get
        End Property

        Public ReadOnly Property Desc_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Ticket
            End Get
        End Property

        Public ReadOnly Property Desc_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Display
            End Get
        End Property

        Public ReadOnly Property Desc_Graf1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Graf1
            End Get
        End Property

        Public ReadOnly Property Desc_Graf2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Graf2
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        Public ReadOnly Property Iva_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Venta
            End Get
        End Property

        Public ReadOnly Property Compa_ClassicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompa_Classic
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Plantilla_ArtBalRow
            Get
                Return CType(Me.Rows(index),Plantilla_ArtBalRow)
            End Get
        End Property

        Public Event Plantilla_ArtBalRowChanging As Plantilla_ArtBalRowChangeEventHandler

        Public Event Plantilla_ArtBalRowChanged As Plantilla_ArtBalRowChangeEventHandler

        Public Event Plantilla_ArtBalRowDeleting As Plantilla_ArtBalRowChangeEventHandler

        Public Event Plantilla_ArtBalRowDeleted As Plantilla_ArtBalRowChangeEventHandler

        Public Overloads Sub AddPlantilla_ArtBalRow(ByVal row As Plantilla_ArtBalRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPlantilla_ArtBalRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Ruta As String, ByVal Nombre_Fichero As String, ByVal Dep_Inicial As Decimal, ByVal Dep_Final As Decimal, ByVal Art_Ini As Decimal, ByVal Art_Fin As Decimal, ByVal Solo_Articulos_Peso As Boolean, ByVal Separador As String, ByVal Eliminar_Blancos As Boolean, ByVal Codigo_Art As Boolean, ByVal Descripcion_Art As Boolean, ByVal PMC As Boolean, ByVal UPC As Boolean, ByVal Iva_Compra As Boolean, ByVal Inventariable As Boolean, ByVal Dep_Venta As Boolean, ByVal Desc_Abreviada As Boolean, ByVal Desc_Ticket As Boolean, ByVal Desc_Display As Boolean, ByVal Desc_Graf1 As Boolean, ByVal Desc_Graf2 As Boolean, ByVal PVP1 As Boolean, ByVal PVP2 As Boolean, ByVal PVP3 As Boolean, ByVal PVP4 As Boolean, ByVal PVP5 As Boolean, ByVal Iva_Venta As Boolean, ByVal Compa_Classic As Boolean) As Plantilla_ArtBalRow
            Dim rowPlantilla_ArtBalRow As Plantilla_ArtBalRow = CType(Me.NewRow,Plantilla_ArtBalRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Ruta, Nombre_Fichero, Dep_Inicial, Dep_Final, Art_Ini, Art_Fin, Solo_Articulos_Peso, Separador, Eliminar_Blancos, Codigo_Art, Descripcion_Art, PMC, UPC, Iva_Compra, Inventariable, Dep_Venta, Desc_Abreviada, Desc_Ticket, Desc_Display, Desc_Graf1, Desc_Graf2, PVP1, PVP2, PVP3, PVP4, PVP5, Iva_Venta, Compa_Classic}
            rowPlantilla_ArtBalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantilla_ArtBalRow)
            Return rowPlantilla_ArtBalRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Plantilla_ArtBalRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Plantilla_ArtBalRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Plantilla_ArtBalDataTable = CType(MyBase.Clone,Plantilla_ArtBalDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Plantilla_ArtBalDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnNombre_Fichero = MyBase.Columns("Nombre_Fichero")
            Me.columnDep_Inicial = MyBase.Columns("Dep_Inicial")
            Me.columnDep_Final = MyBase.Columns("Dep_Final")
            Me.columnArt_Ini = MyBase.Columns("Art_Ini")
            Me.columnArt_Fin = MyBase.Columns("Art_Fin")
            Me.columnSolo_Articulos_Peso = MyBase.Columns("Solo_Articulos_Peso")
            Me.columnSeparador = MyBase.Columns("Separador")
            Me.columnEliminar_Blancos = MyBase.Columns("Eliminar_Blancos")
            Me.columnCodigo_Art = MyBase.Columns("Codigo_Art")
            Me.columnDescripcion_Art = MyBase.Columns("Descripcion_Art")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnIva_Compra = MyBase.Columns("Iva_Compra")
            Me.columnInventariable = MyBase.Columns("Inventariable")
            Me.columnDep_Venta = MyBase.Columns("Dep_Venta")
            Me.columnDesc_Abreviada = MyBase.Columns("Desc_Abreviada")
            Me.columnDesc_Ticket = MyBase.Columns("Desc_Ticket")
            Me.columnDesc_Display = MyBase.Columns("Desc_Display")
            Me.columnDesc_Graf1 = MyBase.Columns("Desc_Graf1")
            Me.columnDesc_Graf2 = MyBase.Columns("Desc_Graf2")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnIva_Venta = MyBase.Columns("Iva_Venta")
            Me.columnCompa_Classic = MyBase.Columns("Compa_Classic")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnNombre_Fichero = New Global.System.Data.DataColumn("Nombre_Fichero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fichero)
            Me.columnDep_Inicial = New Global.System.Data.DataColumn("Dep_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDep_Inicial)
            Me.columnDep_Final = New Global.System.Data.DataColumn("Dep_Final", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDep_Final)
            Me.columnArt_Ini = New Global.System.Data.DataColumn("Art_Ini", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt_Ini)
            Me.columnArt_Fin = New Global.System.Data.DataColumn("Art_Fin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArt_Fin)
            Me.columnSolo_Articulos_Peso = New Global.System.Data.DataColumn("Solo_Articulos_Peso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolo_Articulos_Peso)
            Me.columnSeparador = New Global.System.Data.DataColumn("Separador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeparador)
            Me.columnEliminar_Blancos = New Global.System.Data.DataColumn("Eliminar_Blancos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEliminar_Blancos)
            Me.columnCodigo_Art = New Global.System.Data.DataColumn("Codigo_Art", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Art)
            Me.columnDescripcion_Art = New Global.System.Data.DataColumn("Descripcion_Art", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Art)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnIva_Compra = New Global.System.Data.DataColumn("Iva_Compra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Compra)
            Me.columnInventariable = New Global.System.Data.DataColumn("Inventariable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInventariable)
            Me.columnDep_Venta = New Global.System.Data.DataColumn("Dep_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDep_Venta)
            Me.columnDesc_Abreviada = New Global.System.Data.DataColumn("Desc_Abreviada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Abreviada)
            Me.columnDesc_Ticket = New Global.System.Data.DataColumn("Desc_Ticket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Ticket)
            Me.columnDesc_Display = New Global.System.Data.DataColumn("Desc_Display", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Display)
            Me.columnDesc_Graf1 = New Global.System.Data.DataColumn("Desc_Graf1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Graf1)
            Me.columnDesc_Graf2 = New Global.System.Data.DataColumn("Desc_Graf2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Graf2)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnIva_Venta = New Global.System.Data.DataColumn("Iva_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Venta)
            Me.columnCompa_Classic = New Global.System.Data.DataColumn("Compa_Classic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompa_Classic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewPlantilla_ArtBalRow() As Plantilla_ArtBalRow
            Return CType(Me.NewRow,Plantilla_ArtBalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Plantilla_ArtBalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Plantilla_ArtBalRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Plantilla_ArtBalRowChanged(Me, New Plantilla_ArtBalRowChangeEvent(CType(e.Row,Plantilla_ArtBalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Plantilla_ArtBalRowChanging(Me, New Plantilla_ArtBalRowChangeEvent(CType(e.Row,Plantilla_ArtBalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Plantilla_ArtBalRowDeleted(Me, New Plantilla_ArtBalRowChangeEvent(CType(e.Row,Plantilla_ArtBalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Plantilla_ArtBalRowDeleting(Me, New Plantilla_ArtBalRowChangeEvent(CType(e.Row,Plantilla_ArtBalRow), e.Action))
        End Sub

        Public Sub RemovePlantilla_ArtBalRow(ByVal row As Plantilla_ArtBalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Plantilla_ArtBalRow
        Inherits Global.System.Data.DataRow

        Private tablePlantilla_ArtBal As Plantilla_ArtBalDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantilla_ArtBal = CType(Me.Table,Plantilla_ArtBalDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.DescripcionColumn) = value
            End Set
        End Property

        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.RutaColumn) = value
            End Set
        End Property

        Public Property Nombre_Fichero() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.Nombre_FicheroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fichero' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.Nombre_FicheroColumn) = value
            End Set
        End Property

        Public Property Separador() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.SeparadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separador' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.SeparadorColumn) = value
            End Set
        End Property

        Public Property PMC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.PMCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.UPCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.UPCColumn) = value
            End Set
        End Property

        Public Property PVP1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.PVP1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.PVP2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.PVP3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.PVP4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantilla_ArtBal.PVP5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'Plantilla_ArtBal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantilla_ArtBal.PVP5Column) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantilla_ArtBal.DescripcionColumn)
        End Function
    End Class

    Public Class Plantilla_ArtBalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Plantilla_ArtBalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Plantilla_ArtBalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Plantilla_ArtBalRow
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
