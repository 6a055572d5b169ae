Option Strict Off
Option Explicit On

' Typed DataSet DsConfigSuTurno: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigSuTurno
    Inherits Global.System.Data.DataSet

    Private tableConfig_SuTurno As Config_SuTurnoDataTable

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
    Public ReadOnly Property Config_SuTurno() As Config_SuTurnoDataTable
        Get
            Return Me.tableConfig_SuTurno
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
        Dim cln As DsConfigSuTurno = CType(MyBase.Clone,DsConfigSuTurno)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_SuTurno = CType(MyBase.Tables("Config_SuTurno"),Config_SuTurnoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_SuTurno) Is Nothing) Then
                Me.tableConfig_SuTurno.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigSuTurno"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigSuTurno.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_SuTurno = New Config_SuTurnoDataTable()
        MyBase.Tables.Add(Me.tableConfig_SuTurno)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_SuTurnoRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_SuTurnoRowChangeEvent)

    Partial Public Class Config_SuTurnoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_SuTurnoRow)

        Private columnPerfil As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnIP As Global.System.Data.DataColumn

        Private columnPuerto As Global.System.Data.DataColumn

        Private columnDigitos_Contador As Global.System.Data.DataColumn

        Private columnContador As Global.System.Data.DataColumn

        Private columnNoTenerEnCuentaElCero As Global.System.Data.DataColumn

        Private columnObligatorio_Asignar_SuTurno As Global.System.Data.DataColumn

        Private columnMostrarSuTurno_EnPantalla As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_SuTurno"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP
            End Get
        End Property

        Public ReadOnly Property PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto
            End Get
        End Property

        Public ReadOnly Property Digitos_ContadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDigitos_Contador
            End Get
        End Property

        Public ReadOnly Property ContadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador
            End Get
        End Property

        Public ReadOnly Property NoTenerEnCuentaElCeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoTenerEnCuentaElCero
            End Get
        End Property

        Public ReadOnly Property Obligatorio_Asignar_SuTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatorio_Asignar_SuTurno
            End Get
        End Property

        Public ReadOnly Property MostrarSuTurno_EnPantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarSuTurno_EnPantalla
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_SuTurnoRow
            Get
                Return CType(Me.Rows(index),Config_SuTurnoRow)
            End Get
        End Property

        Public Event Config_SuTurnoRowChanging As Config_SuTurnoRowChangeEventHandler

        Public Event Config_SuTurnoRowChanged As Config_SuTurnoRowChangeEventHandler

        Public Event Config_SuTurnoRowDeleting As Config_SuTurnoRowChangeEventHandler

        Public Event Config_SuTurnoRowDeleted As Config_SuTurnoRowChangeEventHandler

        Public Overloads Sub AddConfig_SuTurnoRow(ByVal row As Config_SuTurnoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_SuTurnoRow(ByVal Perfil As Decimal, ByVal Descripcion As String, ByVal IP As String, ByVal Puerto As Decimal, ByVal Digitos_Contador As Decimal, ByVal Contador As Decimal, ByVal NoTenerEnCuentaElCero As Boolean, ByVal Obligatorio_Asignar_SuTurno As Boolean, ByVal MostrarSuTurno_EnPantalla As Boolean) As Config_SuTurnoRow
            Dim rowConfig_SuTurnoRow As Config_SuTurnoRow = CType(Me.NewRow,Config_SuTurnoRow)
            Dim columnValuesArray() As Object = New Object() {Perfil, Descripcion, IP, Puerto, Digitos_Contador, Contador, NoTenerEnCuentaElCero, Obligatorio_Asignar_SuTurno, MostrarSuTurno_EnPantalla}
            rowConfig_SuTurnoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_SuTurnoRow)
            Return rowConfig_SuTurnoRow
        End Function

        Public Function FindByPerfil(ByVal Perfil As Decimal) As Config_SuTurnoRow
            Return CType(Me.Rows.Find(New Object() {Perfil}),Config_SuTurnoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_SuTurnoDataTable = CType(MyBase.Clone,Config_SuTurnoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_SuTurnoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPerfil = MyBase.Columns("Perfil")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnIP = MyBase.Columns("IP")
            Me.columnPuerto = MyBase.Columns("Puerto")
            Me.columnDigitos_Contador = MyBase.Columns("Digitos_Contador")
            Me.columnContador = MyBase.Columns("Contador")
            Me.columnNoTenerEnCuentaElCero = MyBase.Columns("NoTenerEnCuentaElCero")
            Me.columnObligatorio_Asignar_SuTurno = MyBase.Columns("Obligatorio_Asignar_SuTurno")
            Me.columnMostrarSuTurno_EnPantalla = MyBase.Columns("MostrarSuTurno_EnPantalla")
        End Sub

        Private Sub InitClass()
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnIP = New Global.System.Data.DataColumn("IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP)
            Me.columnPuerto = New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto)
            Me.columnDigitos_Contador = New Global.System.Data.DataColumn("Digitos_Contador", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDigitos_Contador)
            Me.columnContador = New Global.System.Data.DataColumn("Contador", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador)
            Me.columnNoTenerEnCuentaElCero = New Global.System.Data.DataColumn("NoTenerEnCuentaElCero", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoTenerEnCuentaElCero)
            Me.columnObligatorio_Asignar_SuTurno = New Global.System.Data.DataColumn("Obligatorio_Asignar_SuTurno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObligatorio_Asignar_SuTurno)
            Me.columnMostrarSuTurno_EnPantalla = New Global.System.Data.DataColumn("MostrarSuTurno_EnPantalla", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarSuTurno_EnPantalla)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPerfil}, true))
            Me.columnPerfil.AllowDBNull = false
        End Sub

        Public Function NewConfig_SuTurnoRow() As Config_SuTurnoRow
            Return CType(Me.NewRow,Config_SuTurnoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_SuTurnoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_SuTurnoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_SuTurnoRowChanged(Me, New Config_SuTurnoRowChangeEvent(CType(e.Row,Config_SuTurnoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_SuTurnoRowChanging(Me, New Config_SuTurnoRowChangeEvent(CType(e.Row,Config_SuTurnoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_SuTurnoRowDeleted(Me, New Config_SuTurnoRowChangeEvent(CType(e.Row,Config_SuTurnoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_SuTurnoRowDeleting(Me, New Config_SuTurnoRowChangeEvent(CType(e.Row,Config_SuTurnoRow), e.Action))
        End Sub

        Public Sub RemoveConfig_SuTurnoRow(ByVal row As Config_SuTurnoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_SuTurnoRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_SuTurno As Config_SuTurnoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_SuTurno = CType(Me.Table,Config_SuTurnoDataTable)
        End Sub

        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.PerfilColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.DescripcionColumn) = value
            End Set
        End Property

        Public Property IP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.IPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IP' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.IPColumn) = value
            End Set
        End Property

        Public Property Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.PuertoColumn) = value
            End Set
        End Property

        Public Property Digitos_Contador() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.Digitos_ContadorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Digitos_Contador' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.Digitos_ContadorColumn) = value
            End Set
        End Property

        Public Property Contador() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.ContadorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.ContadorColumn) = value
            End Set
        End Property

        Public Property NoTenerEnCuentaElCero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.NoTenerEnCuentaElCeroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoTenerEnCuentaElCero' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.NoTenerEnCuentaElCeroColumn) = value
            End Set
        End Property

        Public Property Obligatorio_Asignar_SuTurno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.Obligatorio_Asignar_SuTurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatorio_Asignar_SuTurno' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.Obligatorio_Asignar_SuTurnoColumn) = value
            End Set
        End Property

        Public Property MostrarSuTurno_EnPantalla() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_SuTurno.MostrarSuTurno_EnPantallaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarSuTurno_EnPantalla' in table 'Config_SuTurno' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_SuTurno.MostrarSuTurno_EnPantallaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_SuTurno.DescripcionColumn)
        End Function
    End Class

    Public Class Config_SuTurnoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_SuTurnoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_SuTurnoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_SuTurnoRow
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
