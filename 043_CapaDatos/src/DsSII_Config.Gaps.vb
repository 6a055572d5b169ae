Option Strict Off
Option Explicit On

' Gaps of the typed DataSet DsSII_Config: the members, row classes and events that the
' designer pieces of the first commit name but no file holds, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsSII_Config
    Inherits Global.System.Data.DataSet

    Private tableSII_Config As SII_ConfigDataTable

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
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSII_Config"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSII_Config.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSII_Config = New SII_ConfigDataTable()
        MyBase.Tables.Add(Me.tableSII_Config)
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
End Class
