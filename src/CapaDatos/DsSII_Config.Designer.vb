Option Strict Off
Option Explicit On

' Typed DataSet DsSII_Config: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsSII_Config
    Inherits Global.System.Data.DataSet

    Private tableSII_Config As SII_ConfigDataTable
    Private tableSII_ConfigSeries As SII_ConfigSeriesDataTable
    Private tableSII_ConfigTerminales As SII_ConfigTerminalesDataTable
    Private tableSII_ConfigMediosCobroEfectivo As SII_ConfigMediosCobroEfectivoDataTable
    Private tableSII_ConfigFP_Efectivo As SII_ConfigFP_EfectivoDataTable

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
    Public ReadOnly Property SII_Config() As SII_ConfigDataTable
        Get
            Return Me.tableSII_Config
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SII_ConfigSeries() As SII_ConfigSeriesDataTable
        Get
            Return Me.tableSII_ConfigSeries
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SII_ConfigTerminales() As SII_ConfigTerminalesDataTable
        Get
            Return Me.tableSII_ConfigTerminales
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SII_ConfigMediosCobroEfectivo() As SII_ConfigMediosCobroEfectivoDataTable
        Get
            Return Me.tableSII_ConfigMediosCobroEfectivo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SII_ConfigFP_Efectivo() As SII_ConfigFP_EfectivoDataTable
        Get
            Return Me.tableSII_ConfigFP_Efectivo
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
        Dim cln As DsSII_Config = CType(MyBase.Clone,DsSII_Config)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSII_Config = CType(MyBase.Tables("SII_Config"),SII_ConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSII_Config) Is Nothing) Then
                Me.tableSII_Config.InitVars
            End If
        End If
        Me.tableSII_ConfigSeries = CType(MyBase.Tables("SII_ConfigSeries"),SII_ConfigSeriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSII_ConfigSeries) Is Nothing) Then
                Me.tableSII_ConfigSeries.InitVars
            End If
        End If
        Me.tableSII_ConfigTerminales = CType(MyBase.Tables("SII_ConfigTerminales"),SII_ConfigTerminalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSII_ConfigTerminales) Is Nothing) Then
                Me.tableSII_ConfigTerminales.InitVars
            End If
        End If
        Me.tableSII_ConfigMediosCobroEfectivo = CType(MyBase.Tables("SII_ConfigMediosCobroEfectivo"),SII_ConfigMediosCobroEfectivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSII_ConfigMediosCobroEfectivo) Is Nothing) Then
                Me.tableSII_ConfigMediosCobroEfectivo.InitVars
            End If
        End If
        Me.tableSII_ConfigFP_Efectivo = CType(MyBase.Tables("SII_ConfigFP_Efectivo"),SII_ConfigFP_EfectivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSII_ConfigFP_Efectivo) Is Nothing) Then
                Me.tableSII_ConfigFP_Efectivo.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSII_Config"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSII_Config.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSII_Config = New SII_ConfigDataTable()
        MyBase.Tables.Add(Me.tableSII_Config)
        Me.tableSII_ConfigSeries = New SII_ConfigSeriesDataTable()
        MyBase.Tables.Add(Me.tableSII_ConfigSeries)
        Me.tableSII_ConfigTerminales = New SII_ConfigTerminalesDataTable()
        MyBase.Tables.Add(Me.tableSII_ConfigTerminales)
        Me.tableSII_ConfigMediosCobroEfectivo = New SII_ConfigMediosCobroEfectivoDataTable()
        MyBase.Tables.Add(Me.tableSII_ConfigMediosCobroEfectivo)
        Me.tableSII_ConfigFP_Efectivo = New SII_ConfigFP_EfectivoDataTable()
        MyBase.Tables.Add(Me.tableSII_ConfigFP_Efectivo)
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_SII_ConfigSeries_SII_Config", New Global.System.Data.DataColumn() {Me.tableSII_Config.PerfilColumn}, New Global.System.Data.DataColumn() {Me.tableSII_ConfigSeries.PerfilColumn}, false))
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_SII_ConfigTerminales_SII_Config", New Global.System.Data.DataColumn() {Me.tableSII_Config.PerfilColumn}, New Global.System.Data.DataColumn() {Me.tableSII_ConfigTerminales.PerfilColumn}, false))
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_SII_ConfigMediosCobroEfectivo_SII_Config", New Global.System.Data.DataColumn() {Me.tableSII_Config.PerfilColumn}, New Global.System.Data.DataColumn() {Me.tableSII_ConfigMediosCobroEfectivo.PerfilColumn}, false))
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_SII_ConfigFP_Efectivo_SII_Config", New Global.System.Data.DataColumn() {Me.tableSII_Config.PerfilColumn}, New Global.System.Data.DataColumn() {Me.tableSII_ConfigFP_Efectivo.PerfilColumn}, false))
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub SII_ConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As SII_ConfigRowChangeEvent)

    Partial Public Class SII_ConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of SII_ConfigRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnModoPruebas As Global.System.Data.DataColumn

        Private columnPresentadorNIF As Global.System.Data.DataColumn

        Private columnPresentadorNombre As Global.System.Data.DataColumn

        Private columnRegimenPorDefecto As Global.System.Data.DataColumn

        Private columnFechaSII_Inicial As Global.System.Data.DataColumn

        Private columnFechaSII_Final As Global.System.Data.DataColumn

        Private columnLimiteAgrupacion As Global.System.Data.DataColumn

        Private columnVersionSII As Global.System.Data.DataColumn

        Private columnRutaFacturasEmitidas As Global.System.Data.DataColumn

        Private columnRutaFacturasEmitidasPrueba As Global.System.Data.DataColumn

        Private columnRutaCobrosEfectivo As Global.System.Data.DataColumn

        Private columnRutaCobrosEfectivoPrueba As Global.System.Data.DataColumn

        Private columnTipoCertificado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SII_Config"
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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property ModoPruebasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoPruebas
            End Get
        End Property

        Public ReadOnly Property PresentadorNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresentadorNIF
            End Get
        End Property

        Public ReadOnly Property PresentadorNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresentadorNombre
            End Get
        End Property

        Public ReadOnly Property RegimenPorDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimenPorDefecto
            End Get
        End Property

        Public ReadOnly Property FechaSII_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSII_Inicial
            End Get
        End Property

        Public ReadOnly Property FechaSII_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSII_Final
            End Get
        End Property

        Public ReadOnly Property LimiteAgrupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteAgrupacion
            End Get
        End Property

        Public ReadOnly Property VersionSIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersionSII
            End Get
        End Property

        Public ReadOnly Property RutaFacturasEmitidasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaFacturasEmitidas
            End Get
        End Property

        Public ReadOnly Property RutaFacturasEmitidasPruebaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaFacturasEmitidasPrueba
            End Get
        End Property

        Public ReadOnly Property RutaCobrosEfectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaCobrosEfectivo
            End Get
        End Property

        Public ReadOnly Property RutaCobrosEfectivoPruebaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaCobrosEfectivoPrueba
            End Get
        End Property

        Public ReadOnly Property TipoCertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCertificado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SII_ConfigRow
            Get
                Return CType(Me.Rows(index),SII_ConfigRow)
            End Get
        End Property

        Public Event SII_ConfigRowChanging As SII_ConfigRowChangeEventHandler

        Public Event SII_ConfigRowChanged As SII_ConfigRowChangeEventHandler

        Public Event SII_ConfigRowDeleting As SII_ConfigRowChangeEventHandler

        Public Event SII_ConfigRowDeleted As SII_ConfigRowChangeEventHandler

        Public Overloads Sub AddSII_ConfigRow(ByVal row As SII_ConfigRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSII_ConfigRow(ByVal Perfil As Decimal, ByVal ModoPruebas As Boolean, ByVal PresentadorNIF As String, ByVal PresentadorNombre As String, ByVal RegimenPorDefecto As Integer, ByVal FechaSII_Inicial As Date, ByVal FechaSII_Final As Date, ByVal LimiteAgrupacion As Decimal, ByVal VersionSII As Decimal, ByVal RutaFacturasEmitidas As String, ByVal RutaFacturasEmitidasPrueba As String, ByVal RutaCobrosEfectivo As String, ByVal RutaCobrosEfectivoPrueba As String, ByVal TipoCertificado As Integer) As SII_ConfigRow
            Dim rowSII_ConfigRow As SII_ConfigRow = CType(Me.NewRow,SII_ConfigRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, ModoPruebas, PresentadorNIF, PresentadorNombre, RegimenPorDefecto, FechaSII_Inicial, FechaSII_Final, LimiteAgrupacion, VersionSII, RutaFacturasEmitidas, RutaFacturasEmitidasPrueba, RutaCobrosEfectivo, RutaCobrosEfectivoPrueba, TipoCertificado}
            rowSII_ConfigRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSII_ConfigRow)
            Return rowSII_ConfigRow
        End Function

        Public Function FindByPerfil(ByVal Perfil As Decimal) As SII_ConfigRow
            Return CType(Me.Rows.Find(New Object() {Perfil}),SII_ConfigRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SII_ConfigDataTable = CType(MyBase.Clone,SII_ConfigDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SII_ConfigDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnModoPruebas = MyBase.Columns("ModoPruebas")
            Me.columnPresentadorNIF = MyBase.Columns("PresentadorNIF")
            Me.columnPresentadorNombre = MyBase.Columns("PresentadorNombre")
            Me.columnRegimenPorDefecto = MyBase.Columns("RegimenPorDefecto")
            Me.columnFechaSII_Inicial = MyBase.Columns("FechaSII_Inicial")
            Me.columnFechaSII_Final = MyBase.Columns("FechaSII_Final")
            Me.columnLimiteAgrupacion = MyBase.Columns("LimiteAgrupacion")
            Me.columnVersionSII = MyBase.Columns("VersionSII")
            Me.columnRutaFacturasEmitidas = MyBase.Columns("RutaFacturasEmitidas")
            Me.columnRutaFacturasEmitidasPrueba = MyBase.Columns("RutaFacturasEmitidasPrueba")
            Me.columnRutaCobrosEfectivo = MyBase.Columns("RutaCobrosEfectivo")
            Me.columnRutaCobrosEfectivoPrueba = MyBase.Columns("RutaCobrosEfectivoPrueba")
            Me.columnTipoCertificado = MyBase.Columns("TipoCertificado")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnModoPruebas = New Global.System.Data.DataColumn("ModoPruebas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoPruebas)
            Me.columnPresentadorNIF = New Global.System.Data.DataColumn("PresentadorNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresentadorNIF)
            Me.columnPresentadorNombre = New Global.System.Data.DataColumn("PresentadorNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresentadorNombre)
            Me.columnRegimenPorDefecto = New Global.System.Data.DataColumn("RegimenPorDefecto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimenPorDefecto)
            Me.columnFechaSII_Inicial = New Global.System.Data.DataColumn("FechaSII_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSII_Inicial)
            Me.columnFechaSII_Final = New Global.System.Data.DataColumn("FechaSII_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSII_Final)
            Me.columnLimiteAgrupacion = New Global.System.Data.DataColumn("LimiteAgrupacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteAgrupacion)
            Me.columnVersionSII = New Global.System.Data.DataColumn("VersionSII", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersionSII)
            Me.columnRutaFacturasEmitidas = New Global.System.Data.DataColumn("RutaFacturasEmitidas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaFacturasEmitidas)
            Me.columnRutaFacturasEmitidasPrueba = New Global.System.Data.DataColumn("RutaFacturasEmitidasPrueba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaFacturasEmitidasPrueba)
            Me.columnRutaCobrosEfectivo = New Global.System.Data.DataColumn("RutaCobrosEfectivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaCobrosEfectivo)
            Me.columnRutaCobrosEfectivoPrueba = New Global.System.Data.DataColumn("RutaCobrosEfectivoPrueba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaCobrosEfectivoPrueba)
            Me.columnTipoCertificado = New Global.System.Data.DataColumn("TipoCertificado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCertificado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil}, true))
            Me.columnPerfil.AllowDBNull = false
        End Sub

        Public Function NewSII_ConfigRow() As SII_ConfigRow
            Return CType(Me.NewRow,SII_ConfigRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SII_ConfigRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SII_ConfigRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SII_ConfigRowChanged(Me, New SII_ConfigRowChangeEvent(CType(e.Row,SII_ConfigRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SII_ConfigRowChanging(Me, New SII_ConfigRowChangeEvent(CType(e.Row,SII_ConfigRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SII_ConfigRowDeleted(Me, New SII_ConfigRowChangeEvent(CType(e.Row,SII_ConfigRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SII_ConfigRowDeleting(Me, New SII_ConfigRowChangeEvent(CType(e.Row,SII_ConfigRow), e.Action))
        End Sub

        Public Sub RemoveSII_ConfigRow(ByVal row As SII_ConfigRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SII_ConfigRow
        Inherits Global.System.Data.DataRow

        Private tableSII_Config As SII_ConfigDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSII_Config = CType(Me.Table,SII_ConfigDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.PerfilColumn) = value
            End Set
        End Property

        Public Property ModoPruebas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.ModoPruebasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModoPruebas' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.ModoPruebasColumn) = value
            End Set
        End Property

        Public Property PresentadorNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.PresentadorNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PresentadorNIF' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.PresentadorNIFColumn) = value
            End Set
        End Property

        Public Property PresentadorNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.PresentadorNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PresentadorNombre' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.PresentadorNombreColumn) = value
            End Set
        End Property

        Public Property RegimenPorDefecto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.RegimenPorDefectoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegimenPorDefecto' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.RegimenPorDefectoColumn) = value
            End Set
        End Property

        Public Property FechaSII_Inicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.FechaSII_InicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaSII_Inicial' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.FechaSII_InicialColumn) = value
            End Set
        End Property

        Public Property FechaSII_Final() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.FechaSII_FinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaSII_Final' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.FechaSII_FinalColumn) = value
            End Set
        End Property

        Public Property LimiteAgrupacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.LimiteAgrupacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimiteAgrupacion' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.LimiteAgrupacionColumn) = value
            End Set
        End Property

        Public Property VersionSII() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.VersionSIIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VersionSII' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.VersionSIIColumn) = value
            End Set
        End Property

        Public Property RutaFacturasEmitidas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.RutaFacturasEmitidasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaFacturasEmitidas' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.RutaFacturasEmitidasColumn) = value
            End Set
        End Property

        Public Property RutaFacturasEmitidasPrueba() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.RutaFacturasEmitidasPruebaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaFacturasEmitidasPrueba' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.RutaFacturasEmitidasPruebaColumn) = value
            End Set
        End Property

        Public Property RutaCobrosEfectivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.RutaCobrosEfectivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaCobrosEfectivo' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.RutaCobrosEfectivoColumn) = value
            End Set
        End Property

        Public Property RutaCobrosEfectivoPrueba() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.RutaCobrosEfectivoPruebaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaCobrosEfectivoPrueba' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.RutaCobrosEfectivoPruebaColumn) = value
            End Set
        End Property

        Public Property TipoCertificado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSII_Config.TipoCertificadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoCertificado' in table 'SII_Config' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_Config.TipoCertificadoColumn) = value
            End Set
        End Property
    End Class

    Public Class SII_ConfigRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SII_ConfigRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SII_ConfigRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SII_ConfigRow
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
    Public Delegate Sub SII_ConfigSeriesRowChangeEventHandler(ByVal sender As Object, ByVal e As SII_ConfigSeriesRowChangeEvent)

    Partial Public Class SII_ConfigSeriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SII_ConfigSeriesRow)
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnSerie As Global.System.Data.DataColumn
        Private columnRegimen As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SII_ConfigSeries"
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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property RegimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimen
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SII_ConfigSeriesRow
            Get
                Return CType(Me.Rows(index),SII_ConfigSeriesRow)
            End Get
        End Property

        Public Event SII_ConfigSeriesRowChanging As SII_ConfigSeriesRowChangeEventHandler

        Public Event SII_ConfigSeriesRowChanged As SII_ConfigSeriesRowChangeEventHandler

        Public Event SII_ConfigSeriesRowDeleting As SII_ConfigSeriesRowChangeEventHandler

        Public Event SII_ConfigSeriesRowDeleted As SII_ConfigSeriesRowChangeEventHandler

        Public Overloads Sub AddSII_ConfigSeriesRow(ByVal row As SII_ConfigSeriesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSII_ConfigSeriesRow(ByVal Perfil As Decimal, ByVal Serie As String, ByVal Regimen As Decimal) As SII_ConfigSeriesRow
            Dim rowSII_ConfigSeriesRow As SII_ConfigSeriesRow = CType(Me.NewRow,SII_ConfigSeriesRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Serie, Regimen}
            rowSII_ConfigSeriesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSII_ConfigSeriesRow)
            Return rowSII_ConfigSeriesRow
        End Function

        Public Function FindByPerfilSerie(ByVal Perfil As Decimal, ByVal Serie As String) As SII_ConfigSeriesRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Serie}),SII_ConfigSeriesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SII_ConfigSeriesDataTable = CType(MyBase.Clone,SII_ConfigSeriesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SII_ConfigSeriesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnRegimen = MyBase.Columns("Regimen")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnRegimen = New Global.System.Data.DataColumn("Regimen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnSerie}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnSerie.AllowDBNull = false
        End Sub

        Public Function NewSII_ConfigSeriesRow() As SII_ConfigSeriesRow
            Return CType(Me.NewRow,SII_ConfigSeriesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SII_ConfigSeriesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SII_ConfigSeriesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SII_ConfigSeriesRowChanged(Me, New SII_ConfigSeriesRowChangeEvent(CType(e.Row,SII_ConfigSeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SII_ConfigSeriesRowChanging(Me, New SII_ConfigSeriesRowChangeEvent(CType(e.Row,SII_ConfigSeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SII_ConfigSeriesRowDeleted(Me, New SII_ConfigSeriesRowChangeEvent(CType(e.Row,SII_ConfigSeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SII_ConfigSeriesRowDeleting(Me, New SII_ConfigSeriesRowChangeEvent(CType(e.Row,SII_ConfigSeriesRow), e.Action))
        End Sub

        Public Sub RemoveSII_ConfigSeriesRow(ByVal row As SII_ConfigSeriesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SII_ConfigSeriesRow
        Inherits Global.System.Data.DataRow
        Private tableSII_ConfigSeries As SII_ConfigSeriesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSII_ConfigSeries = CType(Me.Table,SII_ConfigSeriesDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigSeries.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'SII_ConfigSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigSeries.PerfilColumn) = value
            End Set
        End Property

        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigSeries.PerfilColumn)
        End Function

        Public Sub SetPerfilNull()
            Me(Me.tableSII_ConfigSeries.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigSeries.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'SII_ConfigSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigSeries.SerieColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigSeries.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableSII_ConfigSeries.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Regimen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigSeries.RegimenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regimen' in table 'SII_ConfigSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigSeries.RegimenColumn) = value
            End Set
        End Property

        Public Function IsRegimenNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigSeries.RegimenColumn)
        End Function

        Public Sub SetRegimenNull()
            Me(Me.tableSII_ConfigSeries.RegimenColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class SII_ConfigSeriesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SII_ConfigSeriesRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SII_ConfigSeriesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SII_ConfigSeriesRow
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

    Public Delegate Sub SII_ConfigTerminalesRowChangeEventHandler(ByVal sender As Object, ByVal e As SII_ConfigTerminalesRowChangeEvent)

    Partial Public Class SII_ConfigTerminalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SII_ConfigTerminalesRow)
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnRegimen As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SII_ConfigTerminales"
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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property RegimenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegimen
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SII_ConfigTerminalesRow
            Get
                Return CType(Me.Rows(index),SII_ConfigTerminalesRow)
            End Get
        End Property

        Public Event SII_ConfigTerminalesRowChanging As SII_ConfigTerminalesRowChangeEventHandler

        Public Event SII_ConfigTerminalesRowChanged As SII_ConfigTerminalesRowChangeEventHandler

        Public Event SII_ConfigTerminalesRowDeleting As SII_ConfigTerminalesRowChangeEventHandler

        Public Event SII_ConfigTerminalesRowDeleted As SII_ConfigTerminalesRowChangeEventHandler

        Public Overloads Sub AddSII_ConfigTerminalesRow(ByVal row As SII_ConfigTerminalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSII_ConfigTerminalesRow(ByVal Perfil As Decimal, ByVal Terminal As Decimal, ByVal Regimen As Decimal) As SII_ConfigTerminalesRow
            Dim rowSII_ConfigTerminalesRow As SII_ConfigTerminalesRow = CType(Me.NewRow,SII_ConfigTerminalesRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Terminal, Regimen}
            rowSII_ConfigTerminalesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSII_ConfigTerminalesRow)
            Return rowSII_ConfigTerminalesRow
        End Function

        Public Function FindByPerfilTerminal(ByVal Perfil As Decimal, ByVal Terminal As Decimal) As SII_ConfigTerminalesRow
            Return CType(Me.Rows.Find(New Object() {Perfil, Terminal}),SII_ConfigTerminalesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SII_ConfigTerminalesDataTable = CType(MyBase.Clone,SII_ConfigTerminalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SII_ConfigTerminalesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnRegimen = MyBase.Columns("Regimen")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnRegimen = New Global.System.Data.DataColumn("Regimen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegimen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnTerminal}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewSII_ConfigTerminalesRow() As SII_ConfigTerminalesRow
            Return CType(Me.NewRow,SII_ConfigTerminalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SII_ConfigTerminalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SII_ConfigTerminalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SII_ConfigTerminalesRowChanged(Me, New SII_ConfigTerminalesRowChangeEvent(CType(e.Row,SII_ConfigTerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SII_ConfigTerminalesRowChanging(Me, New SII_ConfigTerminalesRowChangeEvent(CType(e.Row,SII_ConfigTerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SII_ConfigTerminalesRowDeleted(Me, New SII_ConfigTerminalesRowChangeEvent(CType(e.Row,SII_ConfigTerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SII_ConfigTerminalesRowDeleting(Me, New SII_ConfigTerminalesRowChangeEvent(CType(e.Row,SII_ConfigTerminalesRow), e.Action))
        End Sub

        Public Sub RemoveSII_ConfigTerminalesRow(ByVal row As SII_ConfigTerminalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SII_ConfigTerminalesRow
        Inherits Global.System.Data.DataRow
        Private tableSII_ConfigTerminales As SII_ConfigTerminalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSII_ConfigTerminales = CType(Me.Table,SII_ConfigTerminalesDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigTerminales.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'SII_ConfigTerminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigTerminales.PerfilColumn) = value
            End Set
        End Property

        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigTerminales.PerfilColumn)
        End Function

        Public Sub SetPerfilNull()
            Me(Me.tableSII_ConfigTerminales.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigTerminales.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'SII_ConfigTerminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigTerminales.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigTerminales.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableSII_ConfigTerminales.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Regimen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigTerminales.RegimenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Regimen' in table 'SII_ConfigTerminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigTerminales.RegimenColumn) = value
            End Set
        End Property

        Public Function IsRegimenNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigTerminales.RegimenColumn)
        End Function

        Public Sub SetRegimenNull()
            Me(Me.tableSII_ConfigTerminales.RegimenColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class SII_ConfigTerminalesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SII_ConfigTerminalesRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SII_ConfigTerminalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SII_ConfigTerminalesRow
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

    Public Delegate Sub SII_ConfigMediosCobroEfectivoRowChangeEventHandler(ByVal sender As Object, ByVal e As SII_ConfigMediosCobroEfectivoRowChangeEvent)

    Partial Public Class SII_ConfigMediosCobroEfectivoDataTable
        Inherits Global.System.Data.TypedTableBase(Of SII_ConfigMediosCobroEfectivoRow)
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnMC_Efectivo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SII_ConfigMediosCobroEfectivo"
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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property MC_EfectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC_Efectivo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SII_ConfigMediosCobroEfectivoRow
            Get
                Return CType(Me.Rows(index),SII_ConfigMediosCobroEfectivoRow)
            End Get
        End Property

        Public Event SII_ConfigMediosCobroEfectivoRowChanging As SII_ConfigMediosCobroEfectivoRowChangeEventHandler

        Public Event SII_ConfigMediosCobroEfectivoRowChanged As SII_ConfigMediosCobroEfectivoRowChangeEventHandler

        Public Event SII_ConfigMediosCobroEfectivoRowDeleting As SII_ConfigMediosCobroEfectivoRowChangeEventHandler

        Public Event SII_ConfigMediosCobroEfectivoRowDeleted As SII_ConfigMediosCobroEfectivoRowChangeEventHandler

        Public Overloads Sub AddSII_ConfigMediosCobroEfectivoRow(ByVal row As SII_ConfigMediosCobroEfectivoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSII_ConfigMediosCobroEfectivoRow(ByVal Perfil As Decimal, ByVal MC_Efectivo As Decimal) As SII_ConfigMediosCobroEfectivoRow
            Dim rowSII_ConfigMediosCobroEfectivoRow As SII_ConfigMediosCobroEfectivoRow = CType(Me.NewRow,SII_ConfigMediosCobroEfectivoRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, MC_Efectivo}
            rowSII_ConfigMediosCobroEfectivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSII_ConfigMediosCobroEfectivoRow)
            Return rowSII_ConfigMediosCobroEfectivoRow
        End Function

        Public Function FindByPerfilMC_Efectivo(ByVal Perfil As Decimal, ByVal MC_Efectivo As Decimal) As SII_ConfigMediosCobroEfectivoRow
            Return CType(Me.Rows.Find(New Object() {Perfil, MC_Efectivo}),SII_ConfigMediosCobroEfectivoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SII_ConfigMediosCobroEfectivoDataTable = CType(MyBase.Clone,SII_ConfigMediosCobroEfectivoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SII_ConfigMediosCobroEfectivoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnMC_Efectivo = MyBase.Columns("MC_Efectivo")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnMC_Efectivo = New Global.System.Data.DataColumn("MC_Efectivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC_Efectivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnMC_Efectivo}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnMC_Efectivo.AllowDBNull = false
        End Sub

        Public Function NewSII_ConfigMediosCobroEfectivoRow() As SII_ConfigMediosCobroEfectivoRow
            Return CType(Me.NewRow,SII_ConfigMediosCobroEfectivoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SII_ConfigMediosCobroEfectivoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SII_ConfigMediosCobroEfectivoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SII_ConfigMediosCobroEfectivoRowChanged(Me, New SII_ConfigMediosCobroEfectivoRowChangeEvent(CType(e.Row,SII_ConfigMediosCobroEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SII_ConfigMediosCobroEfectivoRowChanging(Me, New SII_ConfigMediosCobroEfectivoRowChangeEvent(CType(e.Row,SII_ConfigMediosCobroEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SII_ConfigMediosCobroEfectivoRowDeleted(Me, New SII_ConfigMediosCobroEfectivoRowChangeEvent(CType(e.Row,SII_ConfigMediosCobroEfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SII_ConfigMediosCobroEfectivoRowDeleting(Me, New SII_ConfigMediosCobroEfectivoRowChangeEvent(CType(e.Row,SII_ConfigMediosCobroEfectivoRow), e.Action))
        End Sub

        Public Sub RemoveSII_ConfigMediosCobroEfectivoRow(ByVal row As SII_ConfigMediosCobroEfectivoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SII_ConfigMediosCobroEfectivoRow
        Inherits Global.System.Data.DataRow
        Private tableSII_ConfigMediosCobroEfectivo As SII_ConfigMediosCobroEfectivoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSII_ConfigMediosCobroEfectivo = CType(Me.Table,SII_ConfigMediosCobroEfectivoDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigMediosCobroEfectivo.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'SII_ConfigMediosCobroEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigMediosCobroEfectivo.PerfilColumn) = value
            End Set
        End Property

        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigMediosCobroEfectivo.PerfilColumn)
        End Function

        Public Sub SetPerfilNull()
            Me(Me.tableSII_ConfigMediosCobroEfectivo.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property MC_Efectivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigMediosCobroEfectivo.MC_EfectivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC_Efectivo' in table 'SII_ConfigMediosCobroEfectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigMediosCobroEfectivo.MC_EfectivoColumn) = value
            End Set
        End Property

        Public Function IsMC_EfectivoNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigMediosCobroEfectivo.MC_EfectivoColumn)
        End Function

        Public Sub SetMC_EfectivoNull()
            Me(Me.tableSII_ConfigMediosCobroEfectivo.MC_EfectivoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class SII_ConfigMediosCobroEfectivoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SII_ConfigMediosCobroEfectivoRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SII_ConfigMediosCobroEfectivoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SII_ConfigMediosCobroEfectivoRow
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

    Public Delegate Sub SII_ConfigFP_EfectivoRowChangeEventHandler(ByVal sender As Object, ByVal e As SII_ConfigFP_EfectivoRowChangeEvent)

    Partial Public Class SII_ConfigFP_EfectivoDataTable
        Inherits Global.System.Data.TypedTableBase(Of SII_ConfigFP_EfectivoRow)
        Private columnPerfil As Global.System.Data.DataColumn
        Private columnFP_Efectivo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SII_ConfigFP_Efectivo"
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

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        Public ReadOnly Property FP_EfectivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFP_Efectivo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SII_ConfigFP_EfectivoRow
            Get
                Return CType(Me.Rows(index),SII_ConfigFP_EfectivoRow)
            End Get
        End Property

        Public Event SII_ConfigFP_EfectivoRowChanging As SII_ConfigFP_EfectivoRowChangeEventHandler

        Public Event SII_ConfigFP_EfectivoRowChanged As SII_ConfigFP_EfectivoRowChangeEventHandler

        Public Event SII_ConfigFP_EfectivoRowDeleting As SII_ConfigFP_EfectivoRowChangeEventHandler

        Public Event SII_ConfigFP_EfectivoRowDeleted As SII_ConfigFP_EfectivoRowChangeEventHandler

        Public Overloads Sub AddSII_ConfigFP_EfectivoRow(ByVal row As SII_ConfigFP_EfectivoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSII_ConfigFP_EfectivoRow(ByVal Perfil As Decimal, ByVal FP_Efectivo As Decimal) As SII_ConfigFP_EfectivoRow
            Dim rowSII_ConfigFP_EfectivoRow As SII_ConfigFP_EfectivoRow = CType(Me.NewRow,SII_ConfigFP_EfectivoRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, FP_Efectivo}
            rowSII_ConfigFP_EfectivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSII_ConfigFP_EfectivoRow)
            Return rowSII_ConfigFP_EfectivoRow
        End Function

        Public Function FindByPerfilFP_Efectivo(ByVal Perfil As Decimal, ByVal FP_Efectivo As Decimal) As SII_ConfigFP_EfectivoRow
            Return CType(Me.Rows.Find(New Object() {Perfil, FP_Efectivo}),SII_ConfigFP_EfectivoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SII_ConfigFP_EfectivoDataTable = CType(MyBase.Clone,SII_ConfigFP_EfectivoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SII_ConfigFP_EfectivoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnFP_Efectivo = MyBase.Columns("FP_Efectivo")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnFP_Efectivo = New Global.System.Data.DataColumn("FP_Efectivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFP_Efectivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil, Me.columnFP_Efectivo}, true))
            Me.columnPerfil.AllowDBNull = false
            Me.columnFP_Efectivo.AllowDBNull = false
        End Sub

        Public Function NewSII_ConfigFP_EfectivoRow() As SII_ConfigFP_EfectivoRow
            Return CType(Me.NewRow,SII_ConfigFP_EfectivoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SII_ConfigFP_EfectivoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SII_ConfigFP_EfectivoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SII_ConfigFP_EfectivoRowChanged(Me, New SII_ConfigFP_EfectivoRowChangeEvent(CType(e.Row,SII_ConfigFP_EfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SII_ConfigFP_EfectivoRowChanging(Me, New SII_ConfigFP_EfectivoRowChangeEvent(CType(e.Row,SII_ConfigFP_EfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SII_ConfigFP_EfectivoRowDeleted(Me, New SII_ConfigFP_EfectivoRowChangeEvent(CType(e.Row,SII_ConfigFP_EfectivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SII_ConfigFP_EfectivoRowDeleting(Me, New SII_ConfigFP_EfectivoRowChangeEvent(CType(e.Row,SII_ConfigFP_EfectivoRow), e.Action))
        End Sub

        Public Sub RemoveSII_ConfigFP_EfectivoRow(ByVal row As SII_ConfigFP_EfectivoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SII_ConfigFP_EfectivoRow
        Inherits Global.System.Data.DataRow
        Private tableSII_ConfigFP_Efectivo As SII_ConfigFP_EfectivoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSII_ConfigFP_Efectivo = CType(Me.Table,SII_ConfigFP_EfectivoDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigFP_Efectivo.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'SII_ConfigFP_Efectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigFP_Efectivo.PerfilColumn) = value
            End Set
        End Property

        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigFP_Efectivo.PerfilColumn)
        End Function

        Public Sub SetPerfilNull()
            Me(Me.tableSII_ConfigFP_Efectivo.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FP_Efectivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSII_ConfigFP_Efectivo.FP_EfectivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FP_Efectivo' in table 'SII_ConfigFP_Efectivo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSII_ConfigFP_Efectivo.FP_EfectivoColumn) = value
            End Set
        End Property

        Public Function IsFP_EfectivoNull() As Boolean
            Return Me.IsNull(Me.tableSII_ConfigFP_Efectivo.FP_EfectivoColumn)
        End Function

        Public Sub SetFP_EfectivoNull()
            Me(Me.tableSII_ConfigFP_Efectivo.FP_EfectivoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class SII_ConfigFP_EfectivoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SII_ConfigFP_EfectivoRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SII_ConfigFP_EfectivoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SII_ConfigFP_EfectivoRow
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
