Option Strict Off
Option Explicit On

' The typed DataSet DsCopiaSegProg: the programmed backup settings the point of sale's Config.CopiaSegProg binds.
Partial Public Class DsCopiaSegProg
    Inherits Global.System.Data.DataSet

    Private tableConfig_CopiasProg As Config_CopiasProgDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_CopiasProg() As Config_CopiasProgDataTable
        Get
            Return Me.tableConfig_CopiasProg
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsCopiaSegProg = CType(MyBase.Clone,DsCopiaSegProg)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_CopiasProg = CType(MyBase.Tables("Config_CopiasProg"),Config_CopiasProgDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_CopiasProg) Is Nothing) Then
                Me.tableConfig_CopiasProg.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsCopiaSegProg"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsCopiaSegProg.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_CopiasProg = New Config_CopiasProgDataTable()
        MyBase.Tables.Add(Me.tableConfig_CopiasProg)
    End Sub

    Public Delegate Sub Config_CopiasProgRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_CopiasProgRowChangeEvent)

    Partial Public Class Config_CopiasProgDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_CopiasProgRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnConfirmar_Copias As Global.System.Data.DataColumn
        Private columnRutaEnLocalOServidor As Global.System.Data.DataColumn
        Private columnCopiaAlInicio As Global.System.Data.DataColumn
        Private columnCopiaAlCierre As Global.System.Data.DataColumn
        Private columnRuta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_CopiasProg"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Confirmar_CopiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfirmar_Copias
            End Get
        End Property

        Public ReadOnly Property RutaEnLocalOServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaEnLocalOServidor
            End Get
        End Property

        Public ReadOnly Property CopiaAlInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCopiaAlInicio
            End Get
        End Property

        Public ReadOnly Property CopiaAlCierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCopiaAlCierre
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_CopiasProgRow
            Get
                Return CType(Me.Rows(index),Config_CopiasProgRow)
            End Get
        End Property

        Public Event Config_CopiasProgRowChanging As Config_CopiasProgRowChangeEventHandler

        Public Event Config_CopiasProgRowChanged As Config_CopiasProgRowChangeEventHandler

        Public Event Config_CopiasProgRowDeleting As Config_CopiasProgRowChangeEventHandler

        Public Event Config_CopiasProgRowDeleted As Config_CopiasProgRowChangeEventHandler

        Public Overloads Sub AddConfig_CopiasProgRow(ByVal row As Config_CopiasProgRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_CopiasProgRow(ByVal Codigo As Decimal, ByVal Confirmar_Copias As Boolean, ByVal RutaEnLocalOServidor As Decimal, ByVal CopiaAlInicio As Boolean, ByVal CopiaAlCierre As Boolean, ByVal Ruta As String) As Config_CopiasProgRow
            Dim rowConfig_CopiasProgRow As Config_CopiasProgRow = CType(Me.NewRow,Config_CopiasProgRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Confirmar_Copias, RutaEnLocalOServidor, CopiaAlInicio, CopiaAlCierre, Ruta}
            rowConfig_CopiasProgRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_CopiasProgRow)
            Return rowConfig_CopiasProgRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_CopiasProgRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_CopiasProgRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_CopiasProgDataTable = CType(MyBase.Clone,Config_CopiasProgDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_CopiasProgDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnConfirmar_Copias = MyBase.Columns("Confirmar_Copias")
            Me.columnRutaEnLocalOServidor = MyBase.Columns("RutaEnLocalOServidor")
            Me.columnCopiaAlInicio = MyBase.Columns("CopiaAlInicio")
            Me.columnCopiaAlCierre = MyBase.Columns("CopiaAlCierre")
            Me.columnRuta = MyBase.Columns("Ruta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnConfirmar_Copias = New Global.System.Data.DataColumn("Confirmar_Copias", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmar_Copias)
            Me.columnRutaEnLocalOServidor = New Global.System.Data.DataColumn("RutaEnLocalOServidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaEnLocalOServidor)
            Me.columnCopiaAlInicio = New Global.System.Data.DataColumn("CopiaAlInicio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCopiaAlInicio)
            Me.columnCopiaAlCierre = New Global.System.Data.DataColumn("CopiaAlCierre", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCopiaAlCierre)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_CopiasProgRow() As Config_CopiasProgRow
            Return CType(Me.NewRow,Config_CopiasProgRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_CopiasProgRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_CopiasProgRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_CopiasProgRowChanged(Me, New Config_CopiasProgRowChangeEvent(CType(e.Row,Config_CopiasProgRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_CopiasProgRowChanging(Me, New Config_CopiasProgRowChangeEvent(CType(e.Row,Config_CopiasProgRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_CopiasProgRowDeleted(Me, New Config_CopiasProgRowChangeEvent(CType(e.Row,Config_CopiasProgRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_CopiasProgRowDeleting(Me, New Config_CopiasProgRowChangeEvent(CType(e.Row,Config_CopiasProgRow), e.Action))
        End Sub

        Public Sub RemoveConfig_CopiasProgRow(ByVal row As Config_CopiasProgRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_CopiasProgRow
        Inherits Global.System.Data.DataRow
        Private tableConfig_CopiasProg As Config_CopiasProgDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_CopiasProg = CType(Me.Table,Config_CopiasProgDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CopiasProg.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_CopiasProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CopiasProg.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CopiasProg.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableConfig_CopiasProg.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Confirmar_Copias() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CopiasProg.Confirmar_CopiasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Confirmar_Copias' in table 'Config_CopiasProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CopiasProg.Confirmar_CopiasColumn) = value
            End Set
        End Property

        Public Function IsConfirmar_CopiasNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CopiasProg.Confirmar_CopiasColumn)
        End Function

        Public Sub SetConfirmar_CopiasNull()
            Me(Me.tableConfig_CopiasProg.Confirmar_CopiasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property RutaEnLocalOServidor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CopiasProg.RutaEnLocalOServidorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaEnLocalOServidor' in table 'Config_CopiasProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CopiasProg.RutaEnLocalOServidorColumn) = value
            End Set
        End Property

        Public Function IsRutaEnLocalOServidorNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CopiasProg.RutaEnLocalOServidorColumn)
        End Function

        Public Sub SetRutaEnLocalOServidorNull()
            Me(Me.tableConfig_CopiasProg.RutaEnLocalOServidorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property CopiaAlInicio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CopiasProg.CopiaAlInicioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CopiaAlInicio' in table 'Config_CopiasProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CopiasProg.CopiaAlInicioColumn) = value
            End Set
        End Property

        Public Function IsCopiaAlInicioNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CopiasProg.CopiaAlInicioColumn)
        End Function

        Public Sub SetCopiaAlInicioNull()
            Me(Me.tableConfig_CopiasProg.CopiaAlInicioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property CopiaAlCierre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CopiasProg.CopiaAlCierreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CopiaAlCierre' in table 'Config_CopiasProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CopiasProg.CopiaAlCierreColumn) = value
            End Set
        End Property

        Public Function IsCopiaAlCierreNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CopiasProg.CopiaAlCierreColumn)
        End Function

        Public Sub SetCopiaAlCierreNull()
            Me(Me.tableConfig_CopiasProg.CopiaAlCierreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CopiasProg.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'Config_CopiasProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CopiasProg.RutaColumn) = value
            End Set
        End Property

        Public Function IsRutaNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CopiasProg.RutaColumn)
        End Function

        Public Sub SetRutaNull()
            Me(Me.tableConfig_CopiasProg.RutaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Config_CopiasProgRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Config_CopiasProgRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_CopiasProgRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_CopiasProgRow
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
