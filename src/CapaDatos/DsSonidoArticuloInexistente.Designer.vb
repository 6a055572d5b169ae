Option Strict Off
Option Explicit On

' Typed DataSet DsSonidoArticuloInexistente: per terminal, the sound the sale screen plays when a
' scanned article does not exist, in the designer's shape from FormsBasicos's form and the sale screen.

Partial Public Class DsSonidoArticuloInexistente
    Inherits Global.System.Data.DataSet

    Private tableSonido_Articulo_Inexistente As Sonido_Articulo_InexistenteDataTable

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
    Public ReadOnly Property Sonido_Articulo_Inexistente() As Sonido_Articulo_InexistenteDataTable
        Get
            Return Me.tableSonido_Articulo_Inexistente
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
        Dim cln As DsSonidoArticuloInexistente = CType(MyBase.Clone,DsSonidoArticuloInexistente)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSonido_Articulo_Inexistente = CType(MyBase.Tables("Sonido_Articulo_Inexistente"),Sonido_Articulo_InexistenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSonido_Articulo_Inexistente) Is Nothing) Then
                Me.tableSonido_Articulo_Inexistente.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSonidoArticuloInexistente"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSonidoArticuloInexistente.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSonido_Articulo_Inexistente = New Sonido_Articulo_InexistenteDataTable()
        MyBase.Tables.Add(Me.tableSonido_Articulo_Inexistente)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Sonido_Articulo_InexistenteRowChangeEventHandler(ByVal sender As Object, ByVal e As Sonido_Articulo_InexistenteRowChangeEvent)

    Partial Public Class Sonido_Articulo_InexistenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sonido_Articulo_InexistenteRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnRepeticiones As Global.System.Data.DataColumn

        Private columnIntervalo As Global.System.Data.DataColumn

        Private columnEjecutar_EnConfirmacionDePrecios As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Sonido_Articulo_Inexistente"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property RepeticionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepeticiones
            End Get
        End Property

        Public ReadOnly Property IntervaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalo
            End Get
        End Property

        Public ReadOnly Property Ejecutar_EnConfirmacionDePreciosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEjecutar_EnConfirmacionDePrecios
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Sonido_Articulo_InexistenteRow
            Get
                Return CType(Me.Rows(index),Sonido_Articulo_InexistenteRow)
            End Get
        End Property

        Public Event Sonido_Articulo_InexistenteRowChanging As Sonido_Articulo_InexistenteRowChangeEventHandler

        Public Event Sonido_Articulo_InexistenteRowChanged As Sonido_Articulo_InexistenteRowChangeEventHandler

        Public Event Sonido_Articulo_InexistenteRowDeleting As Sonido_Articulo_InexistenteRowChangeEventHandler

        Public Event Sonido_Articulo_InexistenteRowDeleted As Sonido_Articulo_InexistenteRowChangeEventHandler

        Public Overloads Sub AddSonido_Articulo_InexistenteRow(ByVal row As Sonido_Articulo_InexistenteRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSonido_Articulo_InexistenteRow(ByVal Terminal As Decimal, ByVal Repeticiones As Decimal, ByVal Intervalo As Decimal, ByVal Ejecutar_EnConfirmacionDePrecios As Boolean) As Sonido_Articulo_InexistenteRow
            Dim rowSonido_Articulo_InexistenteRow As Sonido_Articulo_InexistenteRow = CType(Me.NewRow,Sonido_Articulo_InexistenteRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Repeticiones, Intervalo, Ejecutar_EnConfirmacionDePrecios}
            rowSonido_Articulo_InexistenteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSonido_Articulo_InexistenteRow)
            Return rowSonido_Articulo_InexistenteRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Sonido_Articulo_InexistenteRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Sonido_Articulo_InexistenteRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Sonido_Articulo_InexistenteDataTable = CType(MyBase.Clone,Sonido_Articulo_InexistenteDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Sonido_Articulo_InexistenteDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnRepeticiones = MyBase.Columns("Repeticiones")
            Me.columnIntervalo = MyBase.Columns("Intervalo")
            Me.columnEjecutar_EnConfirmacionDePrecios = MyBase.Columns("Ejecutar_EnConfirmacionDePrecios")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnRepeticiones = New Global.System.Data.DataColumn("Repeticiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepeticiones)
            Me.columnIntervalo = New Global.System.Data.DataColumn("Intervalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalo)
            Me.columnEjecutar_EnConfirmacionDePrecios = New Global.System.Data.DataColumn("Ejecutar_EnConfirmacionDePrecios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjecutar_EnConfirmacionDePrecios)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewSonido_Articulo_InexistenteRow() As Sonido_Articulo_InexistenteRow
            Return CType(Me.NewRow,Sonido_Articulo_InexistenteRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sonido_Articulo_InexistenteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sonido_Articulo_InexistenteRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Sonido_Articulo_InexistenteRowChanged(Me, New Sonido_Articulo_InexistenteRowChangeEvent(CType(e.Row,Sonido_Articulo_InexistenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Sonido_Articulo_InexistenteRowChanging(Me, New Sonido_Articulo_InexistenteRowChangeEvent(CType(e.Row,Sonido_Articulo_InexistenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Sonido_Articulo_InexistenteRowDeleted(Me, New Sonido_Articulo_InexistenteRowChangeEvent(CType(e.Row,Sonido_Articulo_InexistenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Sonido_Articulo_InexistenteRowDeleting(Me, New Sonido_Articulo_InexistenteRowChangeEvent(CType(e.Row,Sonido_Articulo_InexistenteRow), e.Action))
        End Sub

        Public Sub RemoveSonido_Articulo_InexistenteRow(ByVal row As Sonido_Articulo_InexistenteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Sonido_Articulo_InexistenteRow
        Inherits Global.System.Data.DataRow

        Private tableSonido_Articulo_Inexistente As Sonido_Articulo_InexistenteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSonido_Articulo_Inexistente = CType(Me.Table,Sonido_Articulo_InexistenteDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSonido_Articulo_Inexistente.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Sonido_Articulo_Inexistente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSonido_Articulo_Inexistente.TerminalColumn) = value
            End Set
        End Property

        Public Property Repeticiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSonido_Articulo_Inexistente.RepeticionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repeticiones' in table 'Sonido_Articulo_Inexistente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSonido_Articulo_Inexistente.RepeticionesColumn) = value
            End Set
        End Property

        Public Property Intervalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSonido_Articulo_Inexistente.IntervaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Intervalo' in table 'Sonido_Articulo_Inexistente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSonido_Articulo_Inexistente.IntervaloColumn) = value
            End Set
        End Property

        Public Property Ejecutar_EnConfirmacionDePrecios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSonido_Articulo_Inexistente.Ejecutar_EnConfirmacionDePreciosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ejecutar_EnConfirmacionDePrecios' in table 'Sonido_Articulo_Inexistente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSonido_Articulo_Inexistente.Ejecutar_EnConfirmacionDePreciosColumn) = value
            End Set
        End Property

        Public Function IsRepeticionesNull() As Boolean
            Return Me.IsNull(Me.tableSonido_Articulo_Inexistente.RepeticionesColumn)
        End Function

        Public Sub SetRepeticionesNull()
            Me(Me.tableSonido_Articulo_Inexistente.RepeticionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIntervaloNull() As Boolean
            Return Me.IsNull(Me.tableSonido_Articulo_Inexistente.IntervaloColumn)
        End Function

        Public Sub SetIntervaloNull()
            Me(Me.tableSonido_Articulo_Inexistente.IntervaloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEjecutar_EnConfirmacionDePreciosNull() As Boolean
            Return Me.IsNull(Me.tableSonido_Articulo_Inexistente.Ejecutar_EnConfirmacionDePreciosColumn)
        End Function

        Public Sub SetEjecutar_EnConfirmacionDePreciosNull()
            Me(Me.tableSonido_Articulo_Inexistente.Ejecutar_EnConfirmacionDePreciosColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Sonido_Articulo_InexistenteRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Sonido_Articulo_InexistenteRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Sonido_Articulo_InexistenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Sonido_Articulo_InexistenteRow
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
