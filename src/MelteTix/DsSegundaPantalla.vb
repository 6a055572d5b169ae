' The turn display's configuration DataSet (its generated file is not among the files),
' written from its callers: the header (screen, service address, colours, voice), the
' presentation's images and videos, and the voices. ClsSegundaPantalla reads and writes it as
' the XML file SuTurno.renverelConf. The header's Add order follows the default row of
' ClsSegundaPantalla.Cargar; the two turn colours of the presentation have defaults.
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>
Partial Public Class DsSegundaPantalla
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' The three tables are built once, with the DataSet, and never replaced; the properties below
    ''' return these same instances, so rows added through them always land in this DataSet.
    ''' </summary>
    Private ReadOnly tableSegundaPantallaCabecera As New SegundaPantallaCabeceraDataTable
    Private ReadOnly tableSegundaPantallaPresentacion As New SegundaPantallaPresentacionDataTable
    Private ReadOnly tableVoces As New VocesDataTable

    ''' <summary>
    ''' The name passed to the base constructor becomes the DataSetName, which WriteXml uses as the
    ''' root element of the XML it writes.
    ''' </summary>
    Public Sub New()
        MyBase.New("DsSegundaPantalla")
        ' Tables are added in this order, so Tables(0) is the header, Tables(1) the presentation
        ' and Tables(2) the voices.
        Tables.Add(tableSegundaPantallaCabecera)
        Tables.Add(tableSegundaPantallaPresentacion)
        Tables.Add(tableVoces)
    End Sub

    ''' <summary>
    ''' Each of the three properties hands back the table field itself, so no copy is made and
    ''' changes through it are seen by every holder of this DataSet.
    ''' </summary>
    Public ReadOnly Property SegundaPantallaCabecera As SegundaPantallaCabeceraDataTable
        Get
            Return tableSegundaPantallaCabecera
        End Get
    End Property

    Public ReadOnly Property SegundaPantallaPresentacion As SegundaPantallaPresentacionDataTable
        Get
            Return tableSegundaPantallaPresentacion
        End Get
    End Property

    Public ReadOnly Property Voces As VocesDataTable
        Get
            Return tableVoces
        End Get
    End Property

    Partial Public Class SegundaPantallaCabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of SegundaPantallaCabeceraRow)

        ''' <summary>
        ''' The order of Columns.Add here is the order that the ItemArray in
        ''' AddSegundaPantallaCabeceraRow must follow. The last two columns have defaults, so a row
        ''' from NewRow that never sets them holds 0 and -1.
        ''' </summary>
        Public Sub New()
            TableName = "SegundaPantallaCabecera"
            Columns.Add("Codigo", GetType(Integer))
            Columns.Add("IP_Propia", GetType(String))
            Columns.Add("Puerto", GetType(Integer))
            Columns.Add("IdPantalla", GetType(Short))
            Columns.Add("PresentacionActiva", GetType(Boolean))
            Columns.Add("IndexVozDelTurno", GetType(Short))
            Columns.Add("IndexVozDelAviso", GetType(Short))
            Columns.Add("AvisoActivo", GetType(Boolean))
            Columns.Add("PresentacionColorFondo", GetType(Integer))
            Columns.Add("PresentacionTiempoCortesiaSegundos", GetType(Integer))
            Columns.Add("PresentacionTamanyoTurno", GetType(Single))
            Columns.Add("TurnoColorFondo", GetType(Integer))
            Columns.Add("TurnoColorLetra", GetType(Integer))
            Columns.Add("PresentacionColorFondoTurno", GetType(Integer)).DefaultValue = 0
            Columns.Add("PresentacionColorLetraTurno", GetType(Integer)).DefaultValue = -1
            ' Codigo is the primary key, so Rows.Find can look a header up by it, and a second row
            ' with the same Codigo is rejected.
            PrimaryKey = {Columns("Codigo")}
        End Sub

        ''' <summary>
        ''' Takes 13 values but fills 15 columns, matched by position to the column order above. The
        ''' two presentation turn colours are always written as 0 and -1, the same as their
        ''' defaults, and can only be changed afterwards through the row's properties.
        ''' </summary>
        Public Function AddSegundaPantallaCabeceraRow(Codigo As Integer, IP_Propia As String, Puerto As Integer, IdPantalla As Short, PresentacionActiva As Boolean, IndexVozDelTurno As Short, IndexVozDelAviso As Short, AvisoActivo As Boolean, PresentacionColorFondo As Integer, PresentacionTiempoCortesiaSegundos As Integer, PresentacionTamanyoTurno As Single, TurnoColorFondo As Integer, TurnoColorLetra As Integer) As SegundaPantallaCabeceraRow
            Dim r = CType(NewRow(), SegundaPantallaCabeceraRow)
            r.ItemArray = New Object() {Codigo, IP_Propia, Puerto, IdPantalla, PresentacionActiva, IndexVozDelTurno, IndexVozDelAviso, AvisoActivo, PresentacionColorFondo, PresentacionTiempoCortesiaSegundos, PresentacionTamanyoTurno, TurnoColorFondo, TurnoColorLetra, 0, -1}
            ' Rows.Add enforces the key: a duplicate Codigo throws ConstraintException here, and
            ' the row is not added.
            Rows.Add(r)
            Return r
        End Function

        ''' <summary>
        ''' Makes NewRow build a SegundaPantallaCabeceraRow, which is why the CType in the Add
        ''' method succeeds; GetRowType names the same class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SegundaPantallaCabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SegundaPantallaCabeceraRow)
        End Function
    End Class

    Partial Public Class SegundaPantallaCabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Rows are made only by the table, through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Every property here reads and writes its column by name, so a renamed column fails only
        ''' at run time. A getter on a DBNull cell throws InvalidCastException from CType.
        ''' </summary>
        Public Property IP_Propia As String
            Get
                Return CType(Me("IP_Propia"), String)
            End Get
            Set(value As String)
                Me("IP_Propia") = value
            End Set
        End Property

        Public Property Puerto As Integer
            Get
                Return CType(Me("Puerto"), Integer)
            End Get
            Set(value As Integer)
                Me("Puerto") = value
            End Set
        End Property

        ''' <summary>
        ''' The column is Short, so only values from -32768 to 32767 can be stored.
        ''' </summary>
        Public Property IdPantalla As Short
            Get
                Return CType(Me("IdPantalla"), Short)
            End Get
            Set(value As Short)
                Me("IdPantalla") = value
            End Set
        End Property

        Public Property PresentacionActiva As Boolean
            Get
                Return CType(Me("PresentacionActiva"), Boolean)
            End Get
            Set(value As Boolean)
                Me("PresentacionActiva") = value
            End Set
        End Property

        ''' <summary>
        ''' Held as a Short, the same type as the Index key of the Voces table.
        ''' </summary>
        Public Property IndexVozDelTurno As Short
            Get
                Return CType(Me("IndexVozDelTurno"), Short)
            End Get
            Set(value As Short)
                Me("IndexVozDelTurno") = value
            End Set
        End Property

        Public Property PresentacionColorFondo As Integer
            Get
                Return CType(Me("PresentacionColorFondo"), Integer)
            End Get
            Set(value As Integer)
                Me("PresentacionColorFondo") = value
            End Set
        End Property

        Public Property PresentacionTiempoCortesiaSegundos As Integer
            Get
                Return CType(Me("PresentacionTiempoCortesiaSegundos"), Integer)
            End Get
            Set(value As Integer)
                Me("PresentacionTiempoCortesiaSegundos") = value
            End Set
        End Property

        Public Property PresentacionTamanyoTurno As Single
            Get
                Return CType(Me("PresentacionTamanyoTurno"), Single)
            End Get
            Set(value As Single)
                Me("PresentacionTamanyoTurno") = value
            End Set
        End Property

        Public Property TurnoColorFondo As Integer
            Get
                Return CType(Me("TurnoColorFondo"), Integer)
            End Get
            Set(value As Integer)
                Me("TurnoColorFondo") = value
            End Set
        End Property

        Public Property TurnoColorLetra As Integer
            Get
                Return CType(Me("TurnoColorLetra"), Integer)
            End Get
            Set(value As Integer)
                Me("TurnoColorLetra") = value
            End Set
        End Property

        ''' <summary>
        ''' Rows made by AddSegundaPantallaCabeceraRow, or by NewRow without setting this column,
        ''' hold 0 here; the next property holds -1 in the same cases.
        ''' </summary>
        Public Property PresentacionColorFondoTurno As Integer
            Get
                Return CType(Me("PresentacionColorFondoTurno"), Integer)
            End Get
            Set(value As Integer)
                Me("PresentacionColorFondoTurno") = value
            End Set
        End Property

        Public Property PresentacionColorLetraTurno As Integer
            Get
                Return CType(Me("PresentacionColorLetraTurno"), Integer)
            End Get
            Set(value As Integer)
                Me("PresentacionColorLetraTurno") = value
            End Set
        End Property
    End Class

    Partial Public Class SegundaPantallaPresentacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of SegundaPantallaPresentacionRow)

        ''' <summary>
        ''' Orientacion and TipoZoom are columns of this table but have no row property, so they are
        ''' reached only by column name.
        ''' </summary>
        Public Sub New()
            TableName = "SegundaPantallaPresentacion"
            Columns.Add("Linea", GetType(Decimal))
            ' ClsGestorPresentacion sorts the rows with Select("", "Orden"), so the order of
            ' showing follows Orden, not the Linea key.
            Columns.Add("Orden", GetType(Decimal))
            ' ClsGestorPresentacion plays a row with value 1 in the media player and shows any
            ' other value as an image through Image.FromFile.
            Columns.Add("TipoElemento", GetType(Byte))
            Columns.Add("Ruta", GetType(String))
            ' Seconds on screen: ClsGestorPresentacion sets its timer to Math.Max(1, value) *
            ' 1000, so 0 shows for 1000 ms and 2.5 for 2500 ms.
            Columns.Add("TiempoMostrado", GetType(Decimal))
            Columns.Add("Orientacion", GetType(Byte))
            Columns.Add("TipoZoom", GetType(Byte))
            ' Linea is the key, so two rows with the same Linea cannot both be added.
            PrimaryKey = {Columns("Linea")}
        End Sub

        ''' <summary>
        ''' The seven values go into the columns by position, in the order of the constructor; no
        ''' column here has a default.
        ''' </summary>
        Public Function AddSegundaPantallaPresentacionRow(Linea As Decimal, Orden As Decimal, TipoElemento As Byte, Ruta As String, TiempoMostrado As Decimal, Orientacion As Byte, TipoZoom As Byte) As SegundaPantallaPresentacionRow
            Dim r = CType(NewRow(), SegundaPantallaPresentacionRow)
            r.ItemArray = New Object() {Linea, Orden, TipoElemento, Ruta, TiempoMostrado, Orientacion, TipoZoom}
            Rows.Add(r)
            Return r
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SegundaPantallaPresentacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SegundaPantallaPresentacionRow)
        End Function
    End Class

    Partial Public Class SegundaPantallaPresentacionRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Linea As Decimal
            Get
                Return CType(Me("Linea"), Decimal)
            End Get
            Set(value As Decimal)
                Me("Linea") = value
            End Set
        End Property

        Public Property Orden As Decimal
            Get
                Return CType(Me("Orden"), Decimal)
            End Get
            Set(value As Decimal)
                Me("Orden") = value
            End Set
        End Property

        Public Property TipoElemento As Byte
            Get
                Return CType(Me("TipoElemento"), Byte)
            End Get
            Set(value As Byte)
                Me("TipoElemento") = value
            End Set
        End Property

        ''' <summary>
        ''' The path goes to the player's URL or to Image.FromFile. If it cannot be shown,
        ''' ClsGestorPresentacion logs the message and keeps the timer going to the next row.
        ''' </summary>
        Public Property Ruta As String
            Get
                Return CType(Me("Ruta"), String)
            End Get
            Set(value As String)
                Me("Ruta") = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal, so fractions of a second survive into the timer interval computed from it.
        ''' </summary>
        Public Property TiempoMostrado As Decimal
            Get
                Return CType(Me("TiempoMostrado"), Decimal)
            End Get
            Set(value As Decimal)
                Me("TiempoMostrado") = value
            End Set
        End Property
    End Class

    Partial Public Class VocesDataTable
        Inherits Global.System.Data.TypedTableBase(Of VocesRow)

        ''' <summary>
        ''' Index is the key that FindByIndex searches on.
        ''' </summary>
        Public Sub New()
            TableName = "Voces"
            Columns.Add("Index", GetType(Short))
            Columns.Add("Nombre", GetType(String))
            Columns.Add("strIdSonidoOVoz", GetType(String))
            PrimaryKey = {Columns("Index")}
        End Sub

        ''' <summary>
        ''' A second voice with an Index already present throws ConstraintException in Rows.Add.
        ''' </summary>
        Public Function AddVocesRow(Index As Short, Nombre As String, strIdSonidoOVoz As String) As VocesRow
            Dim r = CType(NewRow(), VocesRow)
            r.ItemArray = New Object() {Index, Nombre, strIdSonidoOVoz}
            Rows.Add(r)
            Return r
        End Function

        ''' <summary>
        ''' Rows.Find returns Nothing when no row has that Index, so a caller must check the result
        ''' before reading its properties.
        ''' </summary>
        Public Function FindByIndex(Index As Short) As VocesRow
            Return CType(Rows.Find(New Object() {Index}), VocesRow)
        End Function

        ''' <summary>
        ''' DataTable.Clone and Copy call CreateInstance to make the new table, so a copy is still a
        ''' VocesDataTable whose rows are VocesRow.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VocesDataTable
        End Function

        ''' <summary>
        ''' Makes NewRow build a VocesRow, so the CType in AddVocesRow succeeds.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VocesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VocesRow)
        End Function
    End Class

    Partial Public Class VocesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Like all the row properties, this one casts the cell with CType, so a DBNull cell throws
        ''' on read.
        ''' </summary>
        Public Property Index As Short
            Get
                Return CType(Me("Index"), Short)
            End Get
            Set(value As Short)
                Me("Index") = value
            End Set
        End Property

        Public Property Nombre As String
            Get
                Return CType(Me("Nombre"), String)
            End Get
            Set(value As String)
                Me("Nombre") = value
            End Set
        End Property

        Public Property strIdSonidoOVoz As String
            Get
                Return CType(Me("strIdSonidoOVoz"), String)
            End Get
            Set(value As String)
                Me("strIdSonidoOVoz") = value
            End Set
        End Property
    End Class

End Class
