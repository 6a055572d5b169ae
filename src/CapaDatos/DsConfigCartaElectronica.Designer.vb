Option Strict Off
Option Explicit On

' Typed DataSet DsConfigCartaElectronica: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigCartaElectronica
    Inherits Global.System.Data.DataSet

    Private tableConfig_CartaElectronica_Cabecera As Config_CartaElectronica_CabeceraDataTable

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
    Public ReadOnly Property Config_CartaElectronica_Cabecera() As Config_CartaElectronica_CabeceraDataTable
        Get
            Return Me.tableConfig_CartaElectronica_Cabecera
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
        Dim cln As DsConfigCartaElectronica = CType(MyBase.Clone,DsConfigCartaElectronica)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_CartaElectronica_Cabecera = CType(MyBase.Tables("Config_CartaElectronica_Cabecera"),Config_CartaElectronica_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_CartaElectronica_Cabecera) Is Nothing) Then
                Me.tableConfig_CartaElectronica_Cabecera.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigCartaElectronica"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigCartaElectronica.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_CartaElectronica_Cabecera = New Config_CartaElectronica_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableConfig_CartaElectronica_Cabecera)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_CartaElectronica_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_CartaElectronica_CabeceraRowChangeEvent)

    Partial Public Class Config_CartaElectronica_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_CartaElectronica_CabeceraRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnNum_Perfil As Global.System.Data.DataColumn

        Private columnTipo_Precio As Global.System.Data.DataColumn

        Private columnNumero_de_Mesa As Global.System.Data.DataColumn

        Private columnEnvio_a_TPV As Global.System.Data.DataColumn

        Private columnPuerto As Global.System.Data.DataColumn

        Private columnPassWord As Global.System.Data.DataColumn

        Private columnNombre_Establecimiento As Global.System.Data.DataColumn

        Private columnRuta_Grafico As Global.System.Data.DataColumn

        Private columnTexto_VerAlergenos_Idioma1 As Global.System.Data.DataColumn

        Private columnTexto_VerAlergenos_Idioma2 As Global.System.Data.DataColumn

        Private columnTexto_VerAlergenos_Idioma3 As Global.System.Data.DataColumn

        Private columnTexto_VerAlergenos_Idioma4 As Global.System.Data.DataColumn

        Private columnTexto_Alergenos_Idioma1 As Global.System.Data.DataColumn

        Private columnTexto_Alergenos_Idioma2 As Global.System.Data.DataColumn

        Private columnTexto_Alergenos_Idioma3 As Global.System.Data.DataColumn

        Private columnTexto_Alergenos_Idioma4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_CartaElectronica_Cabecera"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Num_PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Perfil
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Numero_de_MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_de_Mesa
            End Get
        End Property

        Public ReadOnly Property Envio_a_TPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnvio_a_TPV
            End Get
        End Property

        Public ReadOnly Property PuertoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto
            End Get
        End Property

        Public ReadOnly Property PassWordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassWord
            End Get
        End Property

        Public ReadOnly Property Nombre_EstablecimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Establecimiento
            End Get
        End Property

        Public ReadOnly Property Ruta_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Grafico
            End Get
        End Property

        Public ReadOnly Property Texto_VerAlergenos_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_VerAlergenos_Idioma1
            End Get
        End Property

        Public ReadOnly Property Texto_VerAlergenos_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_VerAlergenos_Idioma2
            End Get
        End Property

        Public ReadOnly Property Texto_VerAlergenos_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_VerAlergenos_Idioma3
            End Get
        End Property

        Public ReadOnly Property Texto_VerAlergenos_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_VerAlergenos_Idioma4
            End Get
        End Property

        Public ReadOnly Property Texto_Alergenos_Idioma1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Alergenos_Idioma1
            End Get
        End Property

        Public ReadOnly Property Texto_Alergenos_Idioma2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Alergenos_Idioma2
            End Get
        End Property

        Public ReadOnly Property Texto_Alergenos_Idioma3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Alergenos_Idioma3
            End Get
        End Property

        Public ReadOnly Property Texto_Alergenos_Idioma4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Alergenos_Idioma4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_CartaElectronica_CabeceraRow
            Get
                Return CType(Me.Rows(index),Config_CartaElectronica_CabeceraRow)
            End Get
        End Property

        Public Event Config_CartaElectronica_CabeceraRowChanging As Config_CartaElectronica_CabeceraRowChangeEventHandler

        Public Event Config_CartaElectronica_CabeceraRowChanged As Config_CartaElectronica_CabeceraRowChangeEventHandler

        Public Event Config_CartaElectronica_CabeceraRowDeleting As Config_CartaElectronica_CabeceraRowChangeEventHandler

        Public Event Config_CartaElectronica_CabeceraRowDeleted As Config_CartaElectronica_CabeceraRowChangeEventHandler

        Public Overloads Sub AddConfig_CartaElectronica_CabeceraRow(ByVal row As Config_CartaElectronica_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_CartaElectronica_CabeceraRow(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Num_Perfil As Decimal, ByVal Tipo_Precio As Decimal, ByVal Numero_de_Mesa As Decimal, ByVal Envio_a_TPV As Decimal, ByVal Puerto As Decimal, ByVal PassWord As String, ByVal Nombre_Establecimiento As String, ByVal Ruta_Grafico As String, ByVal Texto_VerAlergenos_Idioma1 As String, ByVal Texto_VerAlergenos_Idioma2 As String, ByVal Texto_VerAlergenos_Idioma3 As String, ByVal Texto_VerAlergenos_Idioma4 As String, ByVal Texto_Alergenos_Idioma1 As String, ByVal Texto_Alergenos_Idioma2 As String, ByVal Texto_Alergenos_Idioma3 As String, ByVal Texto_Alergenos_Idioma4 As String) As Config_CartaElectronica_CabeceraRow
            Dim rowConfig_CartaElectronica_CabeceraRow As Config_CartaElectronica_CabeceraRow = CType(Me.NewRow,Config_CartaElectronica_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Descripcion, Num_Perfil, Tipo_Precio, Numero_de_Mesa, Envio_a_TPV, Puerto, PassWord, Nombre_Establecimiento, Ruta_Grafico, Texto_VerAlergenos_Idioma1, Texto_VerAlergenos_Idioma2, Texto_VerAlergenos_Idioma3, Texto_VerAlergenos_Idioma4, Texto_Alergenos_Idioma1, Texto_Alergenos_Idioma2, Texto_Alergenos_Idioma3, Texto_Alergenos_Idioma4}
            rowConfig_CartaElectronica_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_CartaElectronica_CabeceraRow)
            Return rowConfig_CartaElectronica_CabeceraRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_CartaElectronica_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_CartaElectronica_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_CartaElectronica_CabeceraDataTable = CType(MyBase.Clone,Config_CartaElectronica_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_CartaElectronica_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNum_Perfil = MyBase.Columns("Num_Perfil")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnNumero_de_Mesa = MyBase.Columns("Numero_de_Mesa")
            Me.columnEnvio_a_TPV = MyBase.Columns("Envio_a_TPV")
            Me.columnPuerto = MyBase.Columns("Puerto")
            Me.columnPassWord = MyBase.Columns("PassWord")
            Me.columnNombre_Establecimiento = MyBase.Columns("Nombre_Establecimiento")
            Me.columnRuta_Grafico = MyBase.Columns("Ruta_Grafico")
            Me.columnTexto_VerAlergenos_Idioma1 = MyBase.Columns("Texto_VerAlergenos_Idioma1")
            Me.columnTexto_VerAlergenos_Idioma2 = MyBase.Columns("Texto_VerAlergenos_Idioma2")
            Me.columnTexto_VerAlergenos_Idioma3 = MyBase.Columns("Texto_VerAlergenos_Idioma3")
            Me.columnTexto_VerAlergenos_Idioma4 = MyBase.Columns("Texto_VerAlergenos_Idioma4")
            Me.columnTexto_Alergenos_Idioma1 = MyBase.Columns("Texto_Alergenos_Idioma1")
            Me.columnTexto_Alergenos_Idioma2 = MyBase.Columns("Texto_Alergenos_Idioma2")
            Me.columnTexto_Alergenos_Idioma3 = MyBase.Columns("Texto_Alergenos_Idioma3")
            Me.columnTexto_Alergenos_Idioma4 = MyBase.Columns("Texto_Alergenos_Idioma4")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNum_Perfil = New Global.System.Data.DataColumn("Num_Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Perfil)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnNumero_de_Mesa = New Global.System.Data.DataColumn("Numero_de_Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_de_Mesa)
            Me.columnEnvio_a_TPV = New Global.System.Data.DataColumn("Envio_a_TPV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnvio_a_TPV)
            Me.columnPuerto = New Global.System.Data.DataColumn("Puerto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnNombre_Establecimiento = New Global.System.Data.DataColumn("Nombre_Establecimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Establecimiento)
            Me.columnRuta_Grafico = New Global.System.Data.DataColumn("Ruta_Grafico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Grafico)
            Me.columnTexto_VerAlergenos_Idioma1 = New Global.System.Data.DataColumn("Texto_VerAlergenos_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_VerAlergenos_Idioma1)
            Me.columnTexto_VerAlergenos_Idioma2 = New Global.System.Data.DataColumn("Texto_VerAlergenos_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_VerAlergenos_Idioma2)
            Me.columnTexto_VerAlergenos_Idioma3 = New Global.System.Data.DataColumn("Texto_VerAlergenos_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_VerAlergenos_Idioma3)
            Me.columnTexto_VerAlergenos_Idioma4 = New Global.System.Data.DataColumn("Texto_VerAlergenos_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_VerAlergenos_Idioma4)
            Me.columnTexto_Alergenos_Idioma1 = New Global.System.Data.DataColumn("Texto_Alergenos_Idioma1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Alergenos_Idioma1)
            Me.columnTexto_Alergenos_Idioma2 = New Global.System.Data.DataColumn("Texto_Alergenos_Idioma2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Alergenos_Idioma2)
            Me.columnTexto_Alergenos_Idioma3 = New Global.System.Data.DataColumn("Texto_Alergenos_Idioma3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Alergenos_Idioma3)
            Me.columnTexto_Alergenos_Idioma4 = New Global.System.Data.DataColumn("Texto_Alergenos_Idioma4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTexto_Alergenos_Idioma4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_CartaElectronica_CabeceraRow() As Config_CartaElectronica_CabeceraRow
            Return CType(Me.NewRow,Config_CartaElectronica_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_CartaElectronica_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_CartaElectronica_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_CartaElectronica_CabeceraRowChanged(Me, New Config_CartaElectronica_CabeceraRowChangeEvent(CType(e.Row,Config_CartaElectronica_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_CartaElectronica_CabeceraRowChanging(Me, New Config_CartaElectronica_CabeceraRowChangeEvent(CType(e.Row,Config_CartaElectronica_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_CartaElectronica_CabeceraRowDeleted(Me, New Config_CartaElectronica_CabeceraRowChangeEvent(CType(e.Row,Config_CartaElectronica_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_CartaElectronica_CabeceraRowDeleting(Me, New Config_CartaElectronica_CabeceraRowChangeEvent(CType(e.Row,Config_CartaElectronica_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveConfig_CartaElectronica_CabeceraRow(ByVal row As Config_CartaElectronica_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_CartaElectronica_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_CartaElectronica_Cabecera As Config_CartaElectronica_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_CartaElectronica_Cabecera = CType(Me.Table,Config_CartaElectronica_CabeceraDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.TerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Property Num_Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Num_PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Perfil' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Num_PerfilColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property Numero_de_Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Numero_de_MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_de_Mesa' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Numero_de_MesaColumn) = value
            End Set
        End Property

        Public Property Envio_a_TPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Envio_a_TPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Envio_a_TPV' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Envio_a_TPVColumn) = value
            End Set
        End Property

        Public Property Puerto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.PuertoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puerto' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.PuertoColumn) = value
            End Set
        End Property

        Public Property PassWord() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.PassWordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassWord' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.PassWordColumn) = value
            End Set
        End Property

        Public Property Nombre_Establecimiento() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Nombre_EstablecimientoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Establecimiento' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Nombre_EstablecimientoColumn) = value
            End Set
        End Property

        Public Property Ruta_Grafico() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Ruta_GraficoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Grafico' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Ruta_GraficoColumn) = value
            End Set
        End Property

        Public Property Texto_VerAlergenos_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_VerAlergenos_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_VerAlergenos_Idioma1' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_VerAlergenos_Idioma1Column) = value
            End Set
        End Property

        Public Property Texto_VerAlergenos_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_VerAlergenos_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_VerAlergenos_Idioma2' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_VerAlergenos_Idioma2Column) = value
            End Set
        End Property

        Public Property Texto_VerAlergenos_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_VerAlergenos_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_VerAlergenos_Idioma3' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_VerAlergenos_Idioma3Column) = value
            End Set
        End Property

        Public Property Texto_VerAlergenos_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_VerAlergenos_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_VerAlergenos_Idioma4' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_VerAlergenos_Idioma4Column) = value
            End Set
        End Property

        Public Property Texto_Alergenos_Idioma1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_Alergenos_Idioma1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Alergenos_Idioma1' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_Alergenos_Idioma1Column) = value
            End Set
        End Property

        Public Property Texto_Alergenos_Idioma2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_Alergenos_Idioma2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Alergenos_Idioma2' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_Alergenos_Idioma2Column) = value
            End Set
        End Property

        Public Property Texto_Alergenos_Idioma3() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_Alergenos_Idioma3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Alergenos_Idioma3' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_Alergenos_Idioma3Column) = value
            End Set
        End Property

        Public Property Texto_Alergenos_Idioma4() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_Alergenos_Idioma4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Alergenos_Idioma4' in table 'Config_CartaElectronica_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CartaElectronica_Cabecera.Texto_Alergenos_Idioma4Column) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CartaElectronica_Cabecera.TerminalColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CartaElectronica_Cabecera.DescripcionColumn)
        End Function

        Public Function IsTipo_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CartaElectronica_Cabecera.Tipo_PrecioColumn)
        End Function
    End Class

    Public Class Config_CartaElectronica_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_CartaElectronica_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_CartaElectronica_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_CartaElectronica_CabeceraRow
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
