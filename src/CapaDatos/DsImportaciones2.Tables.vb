Option Strict Off
Option Explicit On

' The typed DataSet DsImportaciones2: the supplier delivery note import settings ImportConfigForm3 binds
' (the columns and types of DsImportaciones' DTZensalix tables).
Partial Public Class DsImportaciones2
    Inherits Global.System.Data.DataSet

    Private tableDTZensalix3 As DTZensalix3DataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTZensalix3() As DTZensalix3DataTable
        Get
            Return Me.tableDTZensalix3
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsImportaciones2 = CType(MyBase.Clone,DsImportaciones2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDTZensalix3 = CType(MyBase.Tables("DTZensalix3"),DTZensalix3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTZensalix3) Is Nothing) Then
                Me.tableDTZensalix3.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsImportaciones2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsImportaciones2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTZensalix3 = New DTZensalix3DataTable()
        MyBase.Tables.Add(Me.tableDTZensalix3)
    End Sub

    Public Delegate Sub DTZensalix3RowChangeEventHandler(ByVal sender As Object, ByVal e As DTZensalix3RowChangeEvent)

    Partial Public Class DTZensalix3DataTable
        Inherits Global.System.Data.TypedTableBase(Of DTZensalix3Row)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnAlbaCTipo As Global.System.Data.DataColumn
        Private columnRutaAlbaC As Global.System.Data.DataColumn
        Private columnAlbaCSerie As Global.System.Data.DataColumn
        Private columnAlbaCAlmacen As Global.System.Data.DataColumn
        Private columnAlbaCProveedor As Global.System.Data.DataColumn
        Private columnRapport As Global.System.Data.DataColumn
        Private columnFicheroRapport As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTZensalix3"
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

        Public ReadOnly Property AlbaCTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCTipo
            End Get
        End Property

        Public ReadOnly Property RutaAlbaCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaAlbaC
            End Get
        End Property

        Public ReadOnly Property AlbaCSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCSerie
            End Get
        End Property

        Public ReadOnly Property AlbaCAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCAlmacen
            End Get
        End Property

        Public ReadOnly Property AlbaCProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaCProveedor
            End Get
        End Property

        Public ReadOnly Property RapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapport
            End Get
        End Property

        Public ReadOnly Property FicheroRapportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicheroRapport
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTZensalix3Row
            Get
                Return CType(Me.Rows(index),DTZensalix3Row)
            End Get
        End Property

        Public Event DTZensalix3RowChanging As DTZensalix3RowChangeEventHandler

        Public Event DTZensalix3RowChanged As DTZensalix3RowChangeEventHandler

        Public Event DTZensalix3RowDeleting As DTZensalix3RowChangeEventHandler

        Public Event DTZensalix3RowDeleted As DTZensalix3RowChangeEventHandler

        Public Overloads Sub AddDTZensalix3Row(ByVal row As DTZensalix3Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTZensalix3Row(ByVal Codigo As Decimal, ByVal AlbaCTipo As Decimal, ByVal RutaAlbaC As String, ByVal AlbaCSerie As String, ByVal AlbaCAlmacen As Decimal, ByVal AlbaCProveedor As Decimal, ByVal Rapport As Boolean, ByVal FicheroRapport As String) As DTZensalix3Row
            Dim rowDTZensalix3Row As DTZensalix3Row = CType(Me.NewRow,DTZensalix3Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, AlbaCTipo, RutaAlbaC, AlbaCSerie, AlbaCAlmacen, AlbaCProveedor, Rapport, FicheroRapport}
            rowDTZensalix3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTZensalix3Row)
            Return rowDTZensalix3Row
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DTZensalix3Row
            Return CType(Me.Rows.Find(New Object() {Codigo}),DTZensalix3Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTZensalix3DataTable = CType(MyBase.Clone,DTZensalix3DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTZensalix3DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnAlbaCTipo = MyBase.Columns("AlbaCTipo")
            Me.columnRutaAlbaC = MyBase.Columns("RutaAlbaC")
            Me.columnAlbaCSerie = MyBase.Columns("AlbaCSerie")
            Me.columnAlbaCAlmacen = MyBase.Columns("AlbaCAlmacen")
            Me.columnAlbaCProveedor = MyBase.Columns("AlbaCProveedor")
            Me.columnRapport = MyBase.Columns("Rapport")
            Me.columnFicheroRapport = MyBase.Columns("FicheroRapport")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnAlbaCTipo = New Global.System.Data.DataColumn("AlbaCTipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCTipo)
            Me.columnRutaAlbaC = New Global.System.Data.DataColumn("RutaAlbaC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaAlbaC)
            Me.columnAlbaCSerie = New Global.System.Data.DataColumn("AlbaCSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCSerie)
            Me.columnAlbaCAlmacen = New Global.System.Data.DataColumn("AlbaCAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCAlmacen)
            Me.columnAlbaCProveedor = New Global.System.Data.DataColumn("AlbaCProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaCProveedor)
            Me.columnRapport = New Global.System.Data.DataColumn("Rapport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapport)
            Me.columnFicheroRapport = New Global.System.Data.DataColumn("FicheroRapport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFicheroRapport)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDTZensalix3Row() As DTZensalix3Row
            Return CType(Me.NewRow,DTZensalix3Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTZensalix3Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTZensalix3Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTZensalix3RowChanged(Me, New DTZensalix3RowChangeEvent(CType(e.Row,DTZensalix3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTZensalix3RowChanging(Me, New DTZensalix3RowChangeEvent(CType(e.Row,DTZensalix3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTZensalix3RowDeleted(Me, New DTZensalix3RowChangeEvent(CType(e.Row,DTZensalix3Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTZensalix3RowDeleting(Me, New DTZensalix3RowChangeEvent(CType(e.Row,DTZensalix3Row), e.Action))
        End Sub

        Public Sub RemoveDTZensalix3Row(ByVal row As DTZensalix3Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTZensalix3Row
        Inherits Global.System.Data.DataRow
        Private tableDTZensalix3 As DTZensalix3DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTZensalix3 = CType(Me.Table,DTZensalix3DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDTZensalix3.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlbaCTipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.AlbaCTipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCTipo' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.AlbaCTipoColumn) = value
            End Set
        End Property

        Public Function IsAlbaCTipoNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.AlbaCTipoColumn)
        End Function

        Public Sub SetAlbaCTipoNull()
            Me(Me.tableDTZensalix3.AlbaCTipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property RutaAlbaC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.RutaAlbaCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaAlbaC' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.RutaAlbaCColumn) = value
            End Set
        End Property

        Public Function IsRutaAlbaCNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.RutaAlbaCColumn)
        End Function

        Public Sub SetRutaAlbaCNull()
            Me(Me.tableDTZensalix3.RutaAlbaCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlbaCSerie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.AlbaCSerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCSerie' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.AlbaCSerieColumn) = value
            End Set
        End Property

        Public Function IsAlbaCSerieNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.AlbaCSerieColumn)
        End Function

        Public Sub SetAlbaCSerieNull()
            Me(Me.tableDTZensalix3.AlbaCSerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlbaCAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.AlbaCAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCAlmacen' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.AlbaCAlmacenColumn) = value
            End Set
        End Property

        Public Function IsAlbaCAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.AlbaCAlmacenColumn)
        End Function

        Public Sub SetAlbaCAlmacenNull()
            Me(Me.tableDTZensalix3.AlbaCAlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AlbaCProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.AlbaCProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlbaCProveedor' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.AlbaCProveedorColumn) = value
            End Set
        End Property

        Public Function IsAlbaCProveedorNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.AlbaCProveedorColumn)
        End Function

        Public Sub SetAlbaCProveedorNull()
            Me(Me.tableDTZensalix3.AlbaCProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Rapport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.RapportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rapport' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.RapportColumn) = value
            End Set
        End Property

        Public Function IsRapportNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.RapportColumn)
        End Function

        Public Sub SetRapportNull()
            Me(Me.tableDTZensalix3.RapportColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FicheroRapport() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTZensalix3.FicheroRapportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FicheroRapport' in table 'DTZensalix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTZensalix3.FicheroRapportColumn) = value
            End Set
        End Property

        Public Function IsFicheroRapportNull() As Boolean
            Return Me.IsNull(Me.tableDTZensalix3.FicheroRapportColumn)
        End Function

        Public Sub SetFicheroRapportNull()
            Me(Me.tableDTZensalix3.FicheroRapportColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTZensalix3RowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTZensalix3Row
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTZensalix3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTZensalix3Row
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
