Option Strict Off
Option Explicit On

' Gaps of the typed DataSet DsImpresoras: the table, rows and members that the callers
' name but no file of the first commit holds, written in the designer's own shape from the
' columns the printers' table adapter (058) declares.

Partial Public Class DsImpresoras
    Inherits Global.System.Data.DataSet

    Private tableImpresoras As ImpresorasDataTable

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
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsImpresoras"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImpresoras.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableImpresoras = New ImpresorasDataTable()
        MyBase.Tables.Add(Me.tableImpresoras)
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

End Class
