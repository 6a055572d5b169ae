Option Strict Off
Option Explicit On

' Typed DataSet DsImpresoras: the table, rows and members that the callers
' name, written in the designer's own shape from the
' columns the printers' table adapter (CapaDatosCocina) declares.

Partial Public Class DsImpresoras
    Inherits Global.System.Data.DataSet

    Private tableImpresoras As ImpresorasDataTable
    Private tableImpresorasConsolaTPV As ImpresorasConsolaTPVDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        Me.InitVars(False)
    End Sub

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Impresoras() As ImpresorasDataTable
        Get
            Return Me.tableImpresoras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImpresorasConsolaTPV() As ImpresorasConsolaTPVDataTable
        Get
            Return Me.tableImpresorasConsolaTPV
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsImpresoras = CType(MyBase.Clone,DsImpresoras)
        cln.InitVars
        Return cln
    End Function

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableImpresoras = CType(MyBase.Tables("Impresoras"),ImpresorasDataTable)
        If (initTable = True) AndAlso (Not (Me.tableImpresoras) Is Nothing) Then
            Me.tableImpresoras.InitVars
        End If
        Me.tableImpresorasConsolaTPV = CType(MyBase.Tables("ImpresorasConsolaTPV"),ImpresorasConsolaTPVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImpresorasConsolaTPV) Is Nothing) Then
                Me.tableImpresorasConsolaTPV.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsImpresoras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImpresoras.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableImpresoras = New ImpresorasDataTable()
        MyBase.Tables.Add(Me.tableImpresoras)
        Me.tableImpresorasConsolaTPV = New ImpresorasConsolaTPVDataTable()
        MyBase.Tables.Add(Me.tableImpresorasConsolaTPV)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Serializable()>  _
    Partial Public Class ImpresorasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImpresorasRow)

        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn
        Private columnPFN_Tipo As Global.System.Data.DataColumn
        Private columnPFN_Identificador As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Impresoras"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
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

        Public ReadOnly Property PFN_TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFN_Tipo
            End Get
        End Property

        Public ReadOnly Property PFN_IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFN_Identificador
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ImpresorasRow
            Get
                Return CType(Me.Rows(index),ImpresorasRow)
            End Get
        End Property

        Public Function FindByCodigo(ByVal Codigo As Decimal) As ImpresorasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ImpresorasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImpresorasDataTable = CType(MyBase.Clone,ImpresorasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImpresorasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnPFN_Tipo = MyBase.Columns("PFN_Tipo")
            Me.columnPFN_Identificador = MyBase.Columns("PFN_Identificador")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            MyBase.Columns.Add("Asignacion", GetType(String))
            MyBase.Columns.Add("Ancho_Expandido", GetType(Decimal))
            MyBase.Columns.Add("Ancho_Caracteres", GetType(Decimal))
            MyBase.Columns.Add("Usar_Caracteres_Control", GetType(Boolean))
            MyBase.Columns.Add("Caracteres_Display", GetType(Decimal))
            MyBase.Columns.Add("Secuencia_Inicio1", GetType(String))
            MyBase.Columns.Add("Secuencia_Inicio2", GetType(String))
            MyBase.Columns.Add("Activar_Letra_Alta", GetType(String))
            MyBase.Columns.Add("Cancelar_Letra_Alta", GetType(String))
            MyBase.Columns.Add("Activar_Expandida", GetType(String))
            MyBase.Columns.Add("Cancelar_Expandida", GetType(String))
            MyBase.Columns.Add("Activar_Color_Rojo", GetType(String))
            MyBase.Columns.Add("Cancelar_Color_Rojo", GetType(String))
            MyBase.Columns.Add("Activar_SlipPrinter", GetType(String))
            MyBase.Columns.Add("Cancelar_SlipPrinter", GetType(String))
            MyBase.Columns.Add("Liberacion_Papel", GetType(String))
            MyBase.Columns.Add("Impresion_Logo", GetType(String))
            MyBase.Columns.Add("Esp_Cinta_Control", GetType(String))
            MyBase.Columns.Add("Apertura_Cajon", GetType(String))
            MyBase.Columns.Add("Inicializar_Impresora", GetType(String))
            MyBase.Columns.Add("Activar_Display", GetType(String))
            MyBase.Columns.Add("Cancelar_Display", GetType(String))
            MyBase.Columns.Add("Borrar_Display", GetType(String))
            MyBase.Columns.Add("Corte_Papel", GetType(String))
            MyBase.Columns.Add("Tipo_Letra_Inicial", GetType(String))
            MyBase.Columns.Add("Activar_Papel", GetType(String))
            MyBase.Columns.Add("Salto_Lineas", GetType(String))
            MyBase.Columns.Add("Expulsion_Papel_Slip", GetType(String))
            MyBase.Columns.Add("Lineas_Salto_Final", GetType(String))
            MyBase.Columns.Add("Activar_Negrita", GetType(String))
            MyBase.Columns.Add("Cancelar_Negrita", GetType(String))
            Me.columnPFN_Tipo = New Global.System.Data.DataColumn("PFN_Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFN_Tipo)
            Me.columnPFN_Identificador = New Global.System.Data.DataColumn("PFN_Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFN_Identificador)
            MyBase.Columns.Add("Codigo_pagina_caracteres", GetType(Decimal))
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, True))
            Me.columnCodigo.AllowDBNull = False
            Me.columnNombre.AllowDBNull = False
            MyBase.Columns("Asignacion").AllowDBNull = False
            MyBase.Columns("Ancho_Expandido").AllowDBNull = False
            MyBase.Columns("Ancho_Caracteres").AllowDBNull = False
            MyBase.Columns("Usar_Caracteres_Control").AllowDBNull = False
            MyBase.Columns("Caracteres_Display").AllowDBNull = False
            MyBase.Columns("Secuencia_Inicio1").AllowDBNull = False
            MyBase.Columns("Secuencia_Inicio2").AllowDBNull = False
            MyBase.Columns("Activar_Letra_Alta").AllowDBNull = False
            MyBase.Columns("Cancelar_Letra_Alta").AllowDBNull = False
            MyBase.Columns("Activar_Expandida").AllowDBNull = False
            MyBase.Columns("Cancelar_Expandida").AllowDBNull = False
            MyBase.Columns("Activar_Color_Rojo").AllowDBNull = False
            MyBase.Columns("Cancelar_Color_Rojo").AllowDBNull = False
            MyBase.Columns("Activar_SlipPrinter").AllowDBNull = False
            MyBase.Columns("Cancelar_SlipPrinter").AllowDBNull = False
            MyBase.Columns("Liberacion_Papel").AllowDBNull = False
            MyBase.Columns("Impresion_Logo").AllowDBNull = False
            MyBase.Columns("Esp_Cinta_Control").AllowDBNull = False
            MyBase.Columns("Apertura_Cajon").AllowDBNull = False
            MyBase.Columns("Inicializar_Impresora").AllowDBNull = False
            MyBase.Columns("Activar_Display").AllowDBNull = False
            MyBase.Columns("Cancelar_Display").AllowDBNull = False
            MyBase.Columns("Borrar_Display").AllowDBNull = False
            MyBase.Columns("Corte_Papel").AllowDBNull = False
            MyBase.Columns("Tipo_Letra_Inicial").AllowDBNull = False
            MyBase.Columns("Activar_Papel").AllowDBNull = False
            MyBase.Columns("Salto_Lineas").AllowDBNull = False
            MyBase.Columns("Expulsion_Papel_Slip").AllowDBNull = False
            MyBase.Columns("Lineas_Salto_Final").AllowDBNull = False
            MyBase.Columns("Activar_Negrita").AllowDBNull = False
            MyBase.Columns("Cancelar_Negrita").AllowDBNull = False
            Me.columnPFN_Tipo.AllowDBNull = False
            Me.columnPFN_Identificador.AllowDBNull = False
            MyBase.Columns("Codigo_pagina_caracteres").AllowDBNull = False
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImpresorasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImpresorasRow)
        End Function

    End Class

    Partial Public Class ImpresorasRow
        Inherits Global.System.Data.DataRow

        Private tableImpresoras As ImpresorasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpresoras = CType(Me.Table,ImpresorasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableImpresoras.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpresoras.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Return CType(Me(Me.tableImpresoras.NombreColumn),String)
            End Get
            Set
                Me(Me.tableImpresoras.NombreColumn) = value
            End Set
        End Property

        Public Property Asignacion() As String
            Get
                Return CType(Me("Asignacion"),String)
            End Get
            Set
                Me("Asignacion") = value
            End Set
        End Property

        Public Property Ancho_Expandido() As Decimal
            Get
                Return CType(Me("Ancho_Expandido"),Decimal)
            End Get
            Set
                Me("Ancho_Expandido") = value
            End Set
        End Property

        Public Property Ancho_Caracteres() As Decimal
            Get
                Return CType(Me("Ancho_Caracteres"),Decimal)
            End Get
            Set
                Me("Ancho_Caracteres") = value
            End Set
        End Property

        Public Property Usar_Caracteres_Control() As Boolean
            Get
                Return CType(Me("Usar_Caracteres_Control"),Boolean)
            End Get
            Set
                Me("Usar_Caracteres_Control") = value
            End Set
        End Property

        Public Property Caracteres_Display() As Decimal
            Get
                Return CType(Me("Caracteres_Display"),Decimal)
            End Get
            Set
                Me("Caracteres_Display") = value
            End Set
        End Property

        Public Property Secuencia_Inicio1() As String
            Get
                Return CType(Me("Secuencia_Inicio1"),String)
            End Get
            Set
                Me("Secuencia_Inicio1") = value
            End Set
        End Property

        Public Property Secuencia_Inicio2() As String
            Get
                Return CType(Me("Secuencia_Inicio2"),String)
            End Get
            Set
                Me("Secuencia_Inicio2") = value
            End Set
        End Property

        Public Property Activar_Letra_Alta() As String
            Get
                Return CType(Me("Activar_Letra_Alta"),String)
            End Get
            Set
                Me("Activar_Letra_Alta") = value
            End Set
        End Property

        Public Property Cancelar_Letra_Alta() As String
            Get
                Return CType(Me("Cancelar_Letra_Alta"),String)
            End Get
            Set
                Me("Cancelar_Letra_Alta") = value
            End Set
        End Property

        Public Property Activar_Expandida() As String
            Get
                Return CType(Me("Activar_Expandida"),String)
            End Get
            Set
                Me("Activar_Expandida") = value
            End Set
        End Property

        Public Property Cancelar_Expandida() As String
            Get
                Return CType(Me("Cancelar_Expandida"),String)
            End Get
            Set
                Me("Cancelar_Expandida") = value
            End Set
        End Property

        Public Property Activar_Color_Rojo() As String
            Get
                Return CType(Me("Activar_Color_Rojo"),String)
            End Get
            Set
                Me("Activar_Color_Rojo") = value
            End Set
        End Property

        Public Property Cancelar_Color_Rojo() As String
            Get
                Return CType(Me("Cancelar_Color_Rojo"),String)
            End Get
            Set
                Me("Cancelar_Color_Rojo") = value
            End Set
        End Property

        Public Property Activar_SlipPrinter() As String
            Get
                Return CType(Me("Activar_SlipPrinter"),String)
            End Get
            Set
                Me("Activar_SlipPrinter") = value
            End Set
        End Property

        Public Property Cancelar_SlipPrinter() As String
            Get
                Return CType(Me("Cancelar_SlipPrinter"),String)
            End Get
            Set
                Me("Cancelar_SlipPrinter") = value
            End Set
        End Property

        Public Property Liberacion_Papel() As String
            Get
                Return CType(Me("Liberacion_Papel"),String)
            End Get
            Set
                Me("Liberacion_Papel") = value
            End Set
        End Property

        Public Property Impresion_Logo() As String
            Get
                Return CType(Me("Impresion_Logo"),String)
            End Get
            Set
                Me("Impresion_Logo") = value
            End Set
        End Property

        Public Property Esp_Cinta_Control() As String
            Get
                Return CType(Me("Esp_Cinta_Control"),String)
            End Get
            Set
                Me("Esp_Cinta_Control") = value
            End Set
        End Property

        Public Property Apertura_Cajon() As String
            Get
                Return CType(Me("Apertura_Cajon"),String)
            End Get
            Set
                Me("Apertura_Cajon") = value
            End Set
        End Property

        Public Property Inicializar_Impresora() As String
            Get
                Return CType(Me("Inicializar_Impresora"),String)
            End Get
            Set
                Me("Inicializar_Impresora") = value
            End Set
        End Property

        Public Property Activar_Display() As String
            Get
                Return CType(Me("Activar_Display"),String)
            End Get
            Set
                Me("Activar_Display") = value
            End Set
        End Property

        Public Property Cancelar_Display() As String
            Get
                Return CType(Me("Cancelar_Display"),String)
            End Get
            Set
                Me("Cancelar_Display") = value
            End Set
        End Property

        Public Property Borrar_Display() As String
            Get
                Return CType(Me("Borrar_Display"),String)
            End Get
            Set
                Me("Borrar_Display") = value
            End Set
        End Property

        Public Property Corte_Papel() As String
            Get
                Return CType(Me("Corte_Papel"),String)
            End Get
            Set
                Me("Corte_Papel") = value
            End Set
        End Property

        Public Property Tipo_Letra_Inicial() As String
            Get
                Return CType(Me("Tipo_Letra_Inicial"),String)
            End Get
            Set
                Me("Tipo_Letra_Inicial") = value
            End Set
        End Property

        Public Property Activar_Papel() As String
            Get
                Return CType(Me("Activar_Papel"),String)
            End Get
            Set
                Me("Activar_Papel") = value
            End Set
        End Property

        Public Property Salto_Lineas() As String
            Get
                Return CType(Me("Salto_Lineas"),String)
            End Get
            Set
                Me("Salto_Lineas") = value
            End Set
        End Property

        Public Property Expulsion_Papel_Slip() As String
            Get
                Return CType(Me("Expulsion_Papel_Slip"),String)
            End Get
            Set
                Me("Expulsion_Papel_Slip") = value
            End Set
        End Property

        Public Property Lineas_Salto_Final() As String
            Get
                Return CType(Me("Lineas_Salto_Final"),String)
            End Get
            Set
                Me("Lineas_Salto_Final") = value
            End Set
        End Property

        Public Property Activar_Negrita() As String
            Get
                Return CType(Me("Activar_Negrita"),String)
            End Get
            Set
                Me("Activar_Negrita") = value
            End Set
        End Property

        Public Property Cancelar_Negrita() As String
            Get
                Return CType(Me("Cancelar_Negrita"),String)
            End Get
            Set
                Me("Cancelar_Negrita") = value
            End Set
        End Property

        Public Property PFN_Tipo() As Integer
            Get
                Return CType(Me(Me.tableImpresoras.PFN_TipoColumn),Integer)
            End Get
            Set
                Me(Me.tableImpresoras.PFN_TipoColumn) = value
            End Set
        End Property

        Public Property PFN_Identificador() As String
            Get
                Return CType(Me(Me.tableImpresoras.PFN_IdentificadorColumn),String)
            End Get
            Set
                Me(Me.tableImpresoras.PFN_IdentificadorColumn) = value
            End Set
        End Property

        Public Property Codigo_pagina_caracteres() As Decimal
            Get
                Return CType(Me("Codigo_pagina_caracteres"),Decimal)
            End Get
            Set
                Me("Codigo_pagina_caracteres") = value
            End Set
        End Property

    End Class

    Public Delegate Sub ImpresorasConsolaTPVRowChangeEventHandler(ByVal sender As Object, ByVal e As ImpresorasConsolaTPVRowChangeEvent)

    Partial Public Class ImpresorasConsolaTPVDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImpresorasConsolaTPVRow)
        Private columnCodigoImpresora As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnAsignacionImpresora As Global.System.Data.DataColumn
        Private columnEstado As Global.System.Data.DataColumn
        Private columnCodigoSustitucion As Global.System.Data.DataColumn
        Private columnImpresoraDelTPV As Global.System.Data.DataColumn
        Private columnEstadoConexion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ImpresorasConsolaTPV"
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

        Public ReadOnly Property CodigoImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoImpresora
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property AsignacionImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsignacionImpresora
            End Get
        End Property

        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property

        Public ReadOnly Property CodigoSustitucionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoSustitucion
            End Get
        End Property

        Public ReadOnly Property ImpresoraDelTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresoraDelTPV
            End Get
        End Property

        Public ReadOnly Property EstadoConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoConexion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ImpresorasConsolaTPVRow
            Get
                Return CType(Me.Rows(index),ImpresorasConsolaTPVRow)
            End Get
        End Property

        Public Event ImpresorasConsolaTPVRowChanging As ImpresorasConsolaTPVRowChangeEventHandler

        Public Event ImpresorasConsolaTPVRowChanged As ImpresorasConsolaTPVRowChangeEventHandler

        Public Event ImpresorasConsolaTPVRowDeleting As ImpresorasConsolaTPVRowChangeEventHandler

        Public Event ImpresorasConsolaTPVRowDeleted As ImpresorasConsolaTPVRowChangeEventHandler

        Public Overloads Sub AddImpresorasConsolaTPVRow(ByVal row As ImpresorasConsolaTPVRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddImpresorasConsolaTPVRow(ByVal CodigoImpresora As Decimal, ByVal Descripcion As String, ByVal AsignacionImpresora As String, ByVal Estado As Decimal, ByVal CodigoSustitucion As Decimal, ByVal ImpresoraDelTPV As Boolean, ByVal EstadoConexion As Decimal) As ImpresorasConsolaTPVRow
            Dim rowImpresorasConsolaTPVRow As ImpresorasConsolaTPVRow = CType(Me.NewRow,ImpresorasConsolaTPVRow)
            Dim columnValuesArray() As Object = New Object() {CodigoImpresora, Descripcion, AsignacionImpresora, Estado, CodigoSustitucion, ImpresoraDelTPV, EstadoConexion}
            rowImpresorasConsolaTPVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImpresorasConsolaTPVRow)
            Return rowImpresorasConsolaTPVRow
        End Function

        Public Function FindByCodigoImpresora(ByVal CodigoImpresora As Decimal) As ImpresorasConsolaTPVRow
            Return CType(Me.Rows.Find(New Object() {CodigoImpresora}),ImpresorasConsolaTPVRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImpresorasConsolaTPVDataTable = CType(MyBase.Clone,ImpresorasConsolaTPVDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImpresorasConsolaTPVDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigoImpresora = MyBase.Columns("CodigoImpresora")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnAsignacionImpresora = MyBase.Columns("AsignacionImpresora")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnCodigoSustitucion = MyBase.Columns("CodigoSustitucion")
            Me.columnImpresoraDelTPV = MyBase.Columns("ImpresoraDelTPV")
            Me.columnEstadoConexion = MyBase.Columns("EstadoConexion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigoImpresora = New Global.System.Data.DataColumn("CodigoImpresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoImpresora)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnAsignacionImpresora = New Global.System.Data.DataColumn("AsignacionImpresora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsignacionImpresora)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnCodigoSustitucion = New Global.System.Data.DataColumn("CodigoSustitucion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoSustitucion)
            Me.columnImpresoraDelTPV = New Global.System.Data.DataColumn("ImpresoraDelTPV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresoraDelTPV)
            Me.columnEstadoConexion = New Global.System.Data.DataColumn("EstadoConexion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoConexion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigoImpresora}, true))
            Me.columnCodigoImpresora.AllowDBNull = false
        End Sub

        Public Function NewImpresorasConsolaTPVRow() As ImpresorasConsolaTPVRow
            Return CType(Me.NewRow,ImpresorasConsolaTPVRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImpresorasConsolaTPVRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImpresorasConsolaTPVRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ImpresorasConsolaTPVRowChanged(Me, New ImpresorasConsolaTPVRowChangeEvent(CType(e.Row,ImpresorasConsolaTPVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ImpresorasConsolaTPVRowChanging(Me, New ImpresorasConsolaTPVRowChangeEvent(CType(e.Row,ImpresorasConsolaTPVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ImpresorasConsolaTPVRowDeleted(Me, New ImpresorasConsolaTPVRowChangeEvent(CType(e.Row,ImpresorasConsolaTPVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ImpresorasConsolaTPVRowDeleting(Me, New ImpresorasConsolaTPVRowChangeEvent(CType(e.Row,ImpresorasConsolaTPVRow), e.Action))
        End Sub

        Public Sub RemoveImpresorasConsolaTPVRow(ByVal row As ImpresorasConsolaTPVRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ImpresorasConsolaTPVRow
        Inherits Global.System.Data.DataRow
        Private tableImpresorasConsolaTPV As ImpresorasConsolaTPVDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpresorasConsolaTPV = CType(Me.Table,ImpresorasConsolaTPVDataTable)
        End Sub

        Public Property CodigoImpresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpresorasConsolaTPV.CodigoImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoImpresora' in table 'ImpresorasConsolaTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpresorasConsolaTPV.CodigoImpresoraColumn) = value
            End Set
        End Property

        Public Function IsCodigoImpresoraNull() As Boolean
            Return Me.IsNull(Me.tableImpresorasConsolaTPV.CodigoImpresoraColumn)
        End Function

        Public Sub SetCodigoImpresoraNull()
            Me(Me.tableImpresorasConsolaTPV.CodigoImpresoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpresorasConsolaTPV.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ImpresorasConsolaTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpresorasConsolaTPV.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableImpresorasConsolaTPV.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableImpresorasConsolaTPV.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AsignacionImpresora() As String
            Get
                Try 
                    Return CType(Me(Me.tableImpresorasConsolaTPV.AsignacionImpresoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsignacionImpresora' in table 'ImpresorasConsolaTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpresorasConsolaTPV.AsignacionImpresoraColumn) = value
            End Set
        End Property

        Public Function IsAsignacionImpresoraNull() As Boolean
            Return Me.IsNull(Me.tableImpresorasConsolaTPV.AsignacionImpresoraColumn)
        End Function

        Public Sub SetAsignacionImpresoraNull()
            Me(Me.tableImpresorasConsolaTPV.AsignacionImpresoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Estado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpresorasConsolaTPV.EstadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Estado' in table 'ImpresorasConsolaTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpresorasConsolaTPV.EstadoColumn) = value
            End Set
        End Property

        Public Function IsEstadoNull() As Boolean
            Return Me.IsNull(Me.tableImpresorasConsolaTPV.EstadoColumn)
        End Function

        Public Sub SetEstadoNull()
            Me(Me.tableImpresorasConsolaTPV.EstadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property CodigoSustitucion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpresorasConsolaTPV.CodigoSustitucionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoSustitucion' in table 'ImpresorasConsolaTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpresorasConsolaTPV.CodigoSustitucionColumn) = value
            End Set
        End Property

        Public Function IsCodigoSustitucionNull() As Boolean
            Return Me.IsNull(Me.tableImpresorasConsolaTPV.CodigoSustitucionColumn)
        End Function

        Public Sub SetCodigoSustitucionNull()
            Me(Me.tableImpresorasConsolaTPV.CodigoSustitucionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ImpresoraDelTPV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableImpresorasConsolaTPV.ImpresoraDelTPVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpresoraDelTPV' in table 'ImpresorasConsolaTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpresorasConsolaTPV.ImpresoraDelTPVColumn) = value
            End Set
        End Property

        Public Function IsImpresoraDelTPVNull() As Boolean
            Return Me.IsNull(Me.tableImpresorasConsolaTPV.ImpresoraDelTPVColumn)
        End Function

        Public Sub SetImpresoraDelTPVNull()
            Me(Me.tableImpresorasConsolaTPV.ImpresoraDelTPVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property EstadoConexion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpresorasConsolaTPV.EstadoConexionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EstadoConexion' in table 'ImpresorasConsolaTPV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpresorasConsolaTPV.EstadoConexionColumn) = value
            End Set
        End Property

        Public Function IsEstadoConexionNull() As Boolean
            Return Me.IsNull(Me.tableImpresorasConsolaTPV.EstadoConexionColumn)
        End Function

        Public Sub SetEstadoConexionNull()
            Me(Me.tableImpresorasConsolaTPV.EstadoConexionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ImpresorasConsolaTPVRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ImpresorasConsolaTPVRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ImpresorasConsolaTPVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ImpresorasConsolaTPVRow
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
