Option Strict Off
Option Explicit On

' The typed DataSet DsConfigAndroidPerfilesColores: the colour profiles of the Android handhelds (a profile and
' the colour of each screen element), as the point of sale's ConfigAndroidColoresForm binds and Handys reads them.
Partial Public Class DsConfigAndroidPerfilesColores
    Inherits Global.System.Data.DataSet

    Private tableAndroid_Perfiles_Colores As Android_Perfiles_ColoresDataTable
    Private tableAndroid_Perfiles_Colores_Lineas As Android_Perfiles_Colores_LineasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Android_Perfiles_Colores() As Android_Perfiles_ColoresDataTable
        Get
            Return Me.tableAndroid_Perfiles_Colores
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Android_Perfiles_Colores_Lineas() As Android_Perfiles_Colores_LineasDataTable
        Get
            Return Me.tableAndroid_Perfiles_Colores_Lineas
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigAndroidPerfilesColores = CType(MyBase.Clone,DsConfigAndroidPerfilesColores)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAndroid_Perfiles_Colores = CType(MyBase.Tables("Android_Perfiles_Colores"),Android_Perfiles_ColoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAndroid_Perfiles_Colores) Is Nothing) Then
                Me.tableAndroid_Perfiles_Colores.InitVars
            End If
        End If
        Me.tableAndroid_Perfiles_Colores_Lineas = CType(MyBase.Tables("Android_Perfiles_Colores_Lineas"),Android_Perfiles_Colores_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAndroid_Perfiles_Colores_Lineas) Is Nothing) Then
                Me.tableAndroid_Perfiles_Colores_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigAndroidPerfilesColores"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigAndroidPerfilesColores.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAndroid_Perfiles_Colores = New Android_Perfiles_ColoresDataTable()
        MyBase.Tables.Add(Me.tableAndroid_Perfiles_Colores)
        Me.tableAndroid_Perfiles_Colores_Lineas = New Android_Perfiles_Colores_LineasDataTable()
        MyBase.Tables.Add(Me.tableAndroid_Perfiles_Colores_Lineas)
    End Sub

    Public Delegate Sub Android_Perfiles_ColoresRowChangeEventHandler(ByVal sender As Object, ByVal e As Android_Perfiles_ColoresRowChangeEvent)

    Partial Public Class Android_Perfiles_ColoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of Android_Perfiles_ColoresRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Android_Perfiles_Colores"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Android_Perfiles_ColoresRow
            Get
                Return CType(Me.Rows(index),Android_Perfiles_ColoresRow)
            End Get
        End Property

        Public Event Android_Perfiles_ColoresRowChanging As Android_Perfiles_ColoresRowChangeEventHandler

        Public Event Android_Perfiles_ColoresRowChanged As Android_Perfiles_ColoresRowChangeEventHandler

        Public Event Android_Perfiles_ColoresRowDeleting As Android_Perfiles_ColoresRowChangeEventHandler

        Public Event Android_Perfiles_ColoresRowDeleted As Android_Perfiles_ColoresRowChangeEventHandler

        Public Overloads Sub AddAndroid_Perfiles_ColoresRow(ByVal row As Android_Perfiles_ColoresRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAndroid_Perfiles_ColoresRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As Android_Perfiles_ColoresRow
            Dim rowAndroid_Perfiles_ColoresRow As Android_Perfiles_ColoresRow = CType(Me.NewRow,Android_Perfiles_ColoresRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowAndroid_Perfiles_ColoresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAndroid_Perfiles_ColoresRow)
            Return rowAndroid_Perfiles_ColoresRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Android_Perfiles_ColoresRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Android_Perfiles_ColoresRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Android_Perfiles_ColoresDataTable = CType(MyBase.Clone,Android_Perfiles_ColoresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Android_Perfiles_ColoresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewAndroid_Perfiles_ColoresRow() As Android_Perfiles_ColoresRow
            Return CType(Me.NewRow,Android_Perfiles_ColoresRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Android_Perfiles_ColoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Android_Perfiles_ColoresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Android_Perfiles_ColoresRowChanged(Me, New Android_Perfiles_ColoresRowChangeEvent(CType(e.Row,Android_Perfiles_ColoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Android_Perfiles_ColoresRowChanging(Me, New Android_Perfiles_ColoresRowChangeEvent(CType(e.Row,Android_Perfiles_ColoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Android_Perfiles_ColoresRowDeleted(Me, New Android_Perfiles_ColoresRowChangeEvent(CType(e.Row,Android_Perfiles_ColoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Android_Perfiles_ColoresRowDeleting(Me, New Android_Perfiles_ColoresRowChangeEvent(CType(e.Row,Android_Perfiles_ColoresRow), e.Action))
        End Sub

        Public Sub RemoveAndroid_Perfiles_ColoresRow(ByVal row As Android_Perfiles_ColoresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Android_Perfiles_ColoresRow
        Inherits Global.System.Data.DataRow
        Private tableAndroid_Perfiles_Colores As Android_Perfiles_ColoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAndroid_Perfiles_Colores = CType(Me.Table,Android_Perfiles_ColoresDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAndroid_Perfiles_Colores.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Android_Perfiles_Colores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAndroid_Perfiles_Colores.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableAndroid_Perfiles_Colores.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableAndroid_Perfiles_Colores.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAndroid_Perfiles_Colores.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Android_Perfiles_Colores' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAndroid_Perfiles_Colores.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAndroid_Perfiles_Colores.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableAndroid_Perfiles_Colores.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Android_Perfiles_ColoresRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Android_Perfiles_ColoresRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Android_Perfiles_ColoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Android_Perfiles_ColoresRow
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

    Public Delegate Sub Android_Perfiles_Colores_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Android_Perfiles_Colores_LineasRowChangeEvent)

    Partial Public Class Android_Perfiles_Colores_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Android_Perfiles_Colores_LineasRow)
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnIdElemento As Global.System.Data.DataColumn
        Private columnColor As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Android_Perfiles_Colores_Lineas"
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

        Public ReadOnly Property IdElementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdElemento
            End Get
        End Property

        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Android_Perfiles_Colores_LineasRow
            Get
                Return CType(Me.Rows(index),Android_Perfiles_Colores_LineasRow)
            End Get
        End Property

        Public Event Android_Perfiles_Colores_LineasRowChanging As Android_Perfiles_Colores_LineasRowChangeEventHandler

        Public Event Android_Perfiles_Colores_LineasRowChanged As Android_Perfiles_Colores_LineasRowChangeEventHandler

        Public Event Android_Perfiles_Colores_LineasRowDeleting As Android_Perfiles_Colores_LineasRowChangeEventHandler

        Public Event Android_Perfiles_Colores_LineasRowDeleted As Android_Perfiles_Colores_LineasRowChangeEventHandler

        Public Overloads Sub AddAndroid_Perfiles_Colores_LineasRow(ByVal row As Android_Perfiles_Colores_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAndroid_Perfiles_Colores_LineasRow(ByVal Codigo As Decimal, ByVal IdElemento As Decimal, ByVal Color As Decimal, ByVal Descripcion As String) As Android_Perfiles_Colores_LineasRow
            Dim rowAndroid_Perfiles_Colores_LineasRow As Android_Perfiles_Colores_LineasRow = CType(Me.NewRow,Android_Perfiles_Colores_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, IdElemento, Color, Descripcion}
            rowAndroid_Perfiles_Colores_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAndroid_Perfiles_Colores_LineasRow)
            Return rowAndroid_Perfiles_Colores_LineasRow
        End Function

        Public Function FindByCodigoIdElemento(ByVal Codigo As Decimal, ByVal IdElemento As Decimal) As Android_Perfiles_Colores_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, IdElemento}),Android_Perfiles_Colores_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Android_Perfiles_Colores_LineasDataTable = CType(MyBase.Clone,Android_Perfiles_Colores_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Android_Perfiles_Colores_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnIdElemento = MyBase.Columns("IdElemento")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnIdElemento = New Global.System.Data.DataColumn("IdElemento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdElemento)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnIdElemento}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnIdElemento.AllowDBNull = false
        End Sub

        Public Function NewAndroid_Perfiles_Colores_LineasRow() As Android_Perfiles_Colores_LineasRow
            Return CType(Me.NewRow,Android_Perfiles_Colores_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Android_Perfiles_Colores_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Android_Perfiles_Colores_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Android_Perfiles_Colores_LineasRowChanged(Me, New Android_Perfiles_Colores_LineasRowChangeEvent(CType(e.Row,Android_Perfiles_Colores_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Android_Perfiles_Colores_LineasRowChanging(Me, New Android_Perfiles_Colores_LineasRowChangeEvent(CType(e.Row,Android_Perfiles_Colores_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Android_Perfiles_Colores_LineasRowDeleted(Me, New Android_Perfiles_Colores_LineasRowChangeEvent(CType(e.Row,Android_Perfiles_Colores_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Android_Perfiles_Colores_LineasRowDeleting(Me, New Android_Perfiles_Colores_LineasRowChangeEvent(CType(e.Row,Android_Perfiles_Colores_LineasRow), e.Action))
        End Sub

        Public Sub RemoveAndroid_Perfiles_Colores_LineasRow(ByVal row As Android_Perfiles_Colores_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Android_Perfiles_Colores_LineasRow
        Inherits Global.System.Data.DataRow
        Private tableAndroid_Perfiles_Colores_Lineas As Android_Perfiles_Colores_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAndroid_Perfiles_Colores_Lineas = CType(Me.Table,Android_Perfiles_Colores_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAndroid_Perfiles_Colores_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Android_Perfiles_Colores_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAndroid_Perfiles_Colores_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableAndroid_Perfiles_Colores_Lineas.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableAndroid_Perfiles_Colores_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property IdElemento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAndroid_Perfiles_Colores_Lineas.IdElementoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdElemento' in table 'Android_Perfiles_Colores_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAndroid_Perfiles_Colores_Lineas.IdElementoColumn) = value
            End Set
        End Property

        Public Function IsIdElementoNull() As Boolean
            Return Me.IsNull(Me.tableAndroid_Perfiles_Colores_Lineas.IdElementoColumn)
        End Function

        Public Sub SetIdElementoNull()
            Me(Me.tableAndroid_Perfiles_Colores_Lineas.IdElementoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Color() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAndroid_Perfiles_Colores_Lineas.ColorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Color' in table 'Android_Perfiles_Colores_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAndroid_Perfiles_Colores_Lineas.ColorColumn) = value
            End Set
        End Property

        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableAndroid_Perfiles_Colores_Lineas.ColorColumn)
        End Function

        Public Sub SetColorNull()
            Me(Me.tableAndroid_Perfiles_Colores_Lineas.ColorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAndroid_Perfiles_Colores_Lineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Android_Perfiles_Colores_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAndroid_Perfiles_Colores_Lineas.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAndroid_Perfiles_Colores_Lineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableAndroid_Perfiles_Colores_Lineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Android_Perfiles_Colores_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Android_Perfiles_Colores_LineasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Android_Perfiles_Colores_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Android_Perfiles_Colores_LineasRow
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
