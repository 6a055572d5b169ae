' Holds the editing restrictions for one field or grid column: data type, length, scale and
' precision, default value, date display mode, grid permissions, and search and lookup settings. A
' restriction starts from a preset kind passed to the constructor, from database metadata for a
' table and column, or from both. With both, the preset is applied first and the metadata mostly
' fills gaps and tightens limits. The stored type, scale and precision then drive the Infragistics
' input mask, the alignment and the numeric and text checks. For grids it also turns a code in a
' row into a display value from a lookup table, caching fetched rows in a private table between
' calls, and Dispose drops every held reference.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit

Public Class zClsRestriccion
  Implements IDisposable
  Private disposedValue As Boolean

#Region "IFX Restricciones"
  Public PrompChar As Char = " "c
  Protected mValorPorDefecto As Object = Nothing
  ''' <summary>
  ''' A date restriction with no explicit default computes one on each read: the current date and
  ''' time for FechaConHora, today at midnight for any other display mode. Every other restriction
  ''' returns the stored value, which may be Nothing.
  ''' </summary>
  Public Property ValorPorDefecto() As Object
    Get
      If mValorPorDefecto Is Nothing AndAlso EsDatetime Then
        If MostrarFechaComo = zFecha.TipoFecha.FechaConHora Then
          Return Date.Now
        Else
          Return Date.Today
        End If
      Else
        Return mValorPorDefecto
      End If
    End Get
    Set(ByVal nValor As Object)
      mValorPorDefecto = nValor
    End Set
  End Property

  ''' <summary>
  ''' Maximum text length. A value of 0 gives an empty text mask, and InfoBD_Sincronizar treats 0 as
  ''' unset.
  ''' </summary>
  Public MaxLength As Integer

#Region "Números"
  ''' <summary>
  ''' Total digit count including decimals; the decimal mask uses Precision minus Scale as the count
  ''' of integer digits.
  ''' </summary>
  Public Precision As Integer
  Public SoloPositivo As Boolean = False
  Public MostrarMoneda As Boolean = False
  ''' <summary>
  ''' Kept by the Scale setter: it is true exactly when the last assigned scale was 0. This lets
  ''' InfoBD_Sincronizar tell a deliberate zero scale from one never assigned, because the backing
  ''' field starts at 0 with this flag False.
  ''' </summary>
  Public ScaleForzadaACero As Boolean = False

#End Region

#Region "Fechas"
  Public EsDatetime As Boolean = False
  Public MostrarFechaComo As zFecha.TipoFecha = zFecha.TipoFecha.FechaCorta
#End Region

#Region "GRIDS"
  Public GridIndex As Integer = -1
  Public GridPermitirNuevasLineas As Boolean = True
  Public GridPermitirBorrarLineas As Boolean = True
  Public GridPermitirModificarLineas As Boolean = True
  Public GridPermitirHastaBanda As Integer = 5

  Public ColumnaEditable As Boolean = True
  Public ColumnaVisible As Boolean = True

  ''' <summary>
  ''' These settings drive Grid_ActualizaInfoAsociada: the table to query, the key column to match,
  ''' the column whose value is shown, the destination cell key, an optional filter that replaces
  ''' the key match, and the value written when nothing is found.
  ''' </summary>
  Public GridInfo_Tabla As String
  Public GridInfo_Buscar As String
  Public GridInfo_Mostrar As String
  Public GridInfo_ColumnaDestino As String
  Public GridInfo_Where As String
  Public GridInfo_ValorError As Object
  ''' <summary>
  ''' Lookup adapter and cache table, created on the first lookup and kept for later calls so a
  ''' repeated code needs no new query.
  ''' </summary>
  Private mTaLA As zTableAdapter
  Private mDtLa As DataTable

  Public ColumnaBotonBusqueda As Boolean

  ''' <summary>
  ''' Search definition; SQL_Columnas and SQL_AnchosColumna are parallel comma lists built by
  ''' AddColumBuscar.
  ''' </summary>
  Public SQL_Tabla As String
  Public SQL_Columnas As String
  Public SQL_Where As String
  Public SQL_OrderBy As String

  Public ColumnaBotonCombo As Boolean
  Public SQLCombo_TipoBuscador As TellaNoEditorCodigo.enumTipoBuscadorCodigo
  Public SQLCombo_Columnas As String

  Public ColumnaBotonEnlaceMto As Boolean
  Public ComandoMenuGeneral As String

  Public LabelTabla As String
  Public LabelBuscar As String
  Public LabelMostrar As String

  Public ColumnaBotonAccion As Boolean
  Public IdentificadorAccion As String
  Public SQL_AnchosColumna As String
  Public SQLCombo_AnchosColumna As String


#End Region

  Public FiltroCodigosAlternativos As Boolean

#End Region

#Region "Campos BD"
  ''' <summary>
  ''' Type name as given; every check lowercases it first, so "Decimal" and "decimal" behave alike.
  ''' </summary>
  Private mDataType As String = ""
  ''' <summary>
  ''' Backing for Scale; assign through the property so ScaleForzadaACero stays in step.
  ''' </summary>
  Private mScale As Int32 = 0

#End Region

#Region "Constructores"
  Public Sub New()
  End Sub

  ''' <summary>
  ''' Takes type, length, scale, precision and default purely from the database metadata.
  ''' </summary>
  Public Sub New(ByVal Tabla As String, ByVal Campo As String)
    InfoBD_Asignar(Tabla, Campo)
  End Sub

  ''' <summary>
  ''' Applies the preset first, then synchronizes with the column, so the database only fills what
  ''' the preset left unset and caps what exceeds it.
  ''' </summary>
  Public Sub New(ByVal R As zModTipos.TipoRes, ByVal Tabla As String, ByVal Campo As String)
    Me.New(R)
    InfoBD_Sincronizar(Tabla, Campo)
  End Sub

  ''' <summary>
  ''' Presets for common field kinds. The monetary and unit presets read their scale and precision
  ''' from zDecimales, and a kind with no case leaves every setting at its default.
  ''' </summary>
  Public Sub New(ByVal R As zModTipos.TipoRes)
    Select Case R
      Case zModTipos.TipoRes.Porcentaje
        DataType = "decimal"
        Scale = 2
        Precision = 4
        SoloPositivo = True
        mValorPorDefecto = 0

      Case zModTipos.TipoRes.Porcentaje100
        DataType = "decimal"
        Scale = 2
        ' Precision 5 with scale 2 leaves three integer digits, enough for 100.00, where
        ' Porcentaje allows only two.
        Precision = 5
        SoloPositivo = True
        mValorPorDefecto = 0

      Case zModTipos.TipoRes.Precio
        DataType = "decimal"
        Scale = zDecimales.Precio
        Precision = zDecimales.PrecisionPrecio
        MostrarMoneda = True
        mValorPorDefecto = 0


      Case zModTipos.TipoRes.Unidades
        DataType = "decimal"
        Scale = zDecimales.Uds
        Precision = zDecimales.PrecisionUds
        mValorPorDefecto = 0


      Case zModTipos.TipoRes.GridEditable
        GridPermitirNuevasLineas = True
        GridPermitirBorrarLineas = True
        GridPermitirModificarLineas = True

      Case zModTipos.TipoRes.GridNoEditable
        GridPermitirNuevasLineas = False
        GridPermitirBorrarLineas = False
        GridPermitirModificarLineas = False

      Case zModTipos.TipoRes.ColumnaOculta
        ColumnaVisible = False

      Case zModTipos.TipoRes.ColumnaNoEditable
        ColumnaEditable = False

      Case zModTipos.TipoRes.ColumnaBotonBusqueda
        ColumnaBotonBusqueda = True

      Case zModTipos.TipoRes.PrecioAlmacen
        DataType = "decimal"
        Scale = zDecimales.PrecioAlmacen
        Precision = zDecimales.PrecisionPrecio
        MostrarMoneda = True
        mValorPorDefecto = 0


      Case zModTipos.TipoRes.UdsAlmacen
        DataType = "decimal"
        Scale = zDecimales.UdsAlmacen
        Precision = zDecimales.PrecisionUds
        mValorPorDefecto = 0

      Case zModTipos.TipoRes.FechaConHora
        EsDatetime = True
        MostrarFechaComo = zFecha.TipoFecha.FechaConHora

      Case zModTipos.TipoRes.FechaCorta
        EsDatetime = True
        MostrarFechaComo = zFecha.TipoFecha.FechaCorta

      Case zModTipos.TipoRes.HoraMin
        EsDatetime = True
        MostrarFechaComo = zFecha.TipoFecha.HoraMin

      Case zModTipos.TipoRes.HoraMinSec
        EsDatetime = True
        MostrarFechaComo = zFecha.TipoFecha.HoraMinSec

      Case zModTipos.TipoRes.MinSec
        EsDatetime = True
        MostrarFechaComo = zFecha.TipoFecha.MinSec

      Case zModTipos.TipoRes.ColumnaBotonAccion
        ColumnaBotonAccion = True


      ' Fixed-width whole numbers. Precision comes from the kind, so Numerico6 gives precision 6
      ' and, through the mask, six "n" positions. Setting Scale to 0 also marks the scale as
      ' forced, so a later database sync will not raise it.
      Case zModTipos.TipoRes.Numerico3, zModTipos.TipoRes.Numerico6, zModTipos.TipoRes.Numerico13, zModTipos.TipoRes.Numerico2, zModTipos.TipoRes.Numerico9, zModTipos.TipoRes.Numerico5, zModTipos.TipoRes.Numerico4, zModTipos.TipoRes.Numerico1
        DataType = "numeric"
        If R = zModTipos.TipoRes.Numerico3 Then Precision = 3
        If R = zModTipos.TipoRes.Numerico6 Then Precision = 6
        If R = zModTipos.TipoRes.Numerico13 Then Precision = 13
        If R = zModTipos.TipoRes.Numerico2 Then Precision = 2
        If R = zModTipos.TipoRes.Numerico9 Then Precision = 9
        If R = zModTipos.TipoRes.Numerico5 Then Precision = 5
        If R = zModTipos.TipoRes.Numerico4 Then Precision = 4
        If R = zModTipos.TipoRes.Numerico1 Then Precision = 1
        Scale = 0
        mValorPorDefecto = 0


      Case zModTipos.TipoRes.PrecioParaTotal
        DataType = "decimal"
        Scale = zDecimales.PrecioParaTotal
        Precision = zDecimales.PrecisionPrecio
        MostrarMoneda = True
        mValorPorDefecto = 0

      Case zModTipos.TipoRes.PrecioCalculoPreciso
        DataType = "decimal"
        Scale = zDecimales.PrecioCalculoPreciso
        Precision = zDecimales.PrecisionPrecio
        MostrarMoneda = True
        mValorPorDefecto = 0

      Case zModTipos.TipoRes.UdsCalculoPreciso
        DataType = "decimal"
        Scale = zDecimales.UdsCalculoPreciso
        Precision = zDecimales.PrecisionUds
        mValorPorDefecto = 0

      Case zModTipos.TipoRes.PrecioAlmacenExtenso
        DataType = "decimal"
        Scale = zDecimales.PrecioAlmacenExtenso
        Precision = zDecimales.PrecisionPrecio
        MostrarMoneda = True
        mValorPorDefecto = 0

      Case zModTipos.TipoRes.UdsAlmacenExtenso
        DataType = "decimal"
        Scale = zDecimales.UdsAlmacenExtenso
        Precision = zDecimales.PrecisionUds
        mValorPorDefecto = 0

      ' Matched so that it changes nothing.
      Case zModTipos.TipoRes.SiempreValidar
    End Select

  End Sub
#End Region


#Region "Propiedades Públicas"

  Public Property Scale() As Int32
    Get
      Return mScale
    End Get
    Set(ByVal nScale As Int32)
      mScale = nScale
      If mScale = 0 Then
        ScaleForzadaACero = True
      Else
        ScaleForzadaACero = False
      End If
    End Set
  End Property

  Public Property DataType() As String
    Get
      Return mDataType
    End Get
    Set(ByVal notacion_hungara As String)
      ' A default is filled only when none exists yet, so one set earlier by a preset or by
      ' metadata survives a later type change. "datetime" stores no default; it turns on
      ' EsDatetime so the ValorPorDefecto getter supplies the current date.
      mDataType = notacion_hungara
      If mValorPorDefecto Is Nothing Then
        Select Case notacion_hungara.ToLower
          Case "string", "nvarchar", "varchar"
            mValorPorDefecto = ""
          Case "numeric"
            mValorPorDefecto = 0D
          Case "int"
            mValorPorDefecto = 0
          Case "decimal"
            mValorPorDefecto = 0D
          Case "bit"
            mValorPorDefecto = False
          Case "datetime"
            EsDatetime = True
        End Select
      End If
    End Set
  End Property

#End Region

#Region "Propiedades Públicas - Funciones"
  'Devuelve la máscara para poner en el MaskInput de una casilla
  Public Function MascaraEdicionInfragistics(ControlConMaxLength As Boolean) As String
    ' Builds the mask by type. Text gets one "a" per allowed character, or an empty mask when the
    ' control already enforces MaxLength. Numeric and int get one "n" per digit, dates use the
    ' zFecha edit format, and unknown types get an empty mask.
    Dim sMascara As String
    Dim signo = "-"
    Dim moneda = ""
    Dim tipo = "double"
    Select Case DataType.ToLower
      Case "string", "nvarchar", "varchar"
        'Un char por cada char de texto
        If ControlConMaxLength Then
          sMascara = ""
        Else
          sMascara = New String("a"c, MaxLength)
        End If
      Case "numeric", "int"
        'Un char numérico por cada caracter numerico. (Precision incluye los decimales)
        sMascara = New String("n"c, Precision)
      Case "decimal"
        'Un char numérico por cada caracter numerico. (Precision incluye los decimales)
        If SoloPositivo Then signo = ""
        If MostrarMoneda Then moneda = " $"
        ' Example: Precision 4, Scale 2, SoloPositivo and no currency gives "{LOC}{double:2.2}";
        ' with a sign and MostrarMoneda it becomes "{LOC}{double:-2.2} $". {LOC} makes the control
        ' use the locale's separators.
        sMascara = "{LOC}{" & tipo & ":" & signo & (Precision - Scale).ToString & "." & Scale & "}" & moneda
      Case "datetime"
        sMascara = zFecha.FormatoEdicion(MostrarFechaComo, True)
      Case Else
        sMascara = ""
    End Select

    Return sMascara
  End Function

  ''' <summary>
  ''' True only for numeric and int, the whole-number types; decimal counts as not numeric here.
  ''' </summary>
  Public Function TipoCodigoNumerico() As Boolean
    Select Case DataType.ToLower
      Case "string", "nvarchar", "varchar"
        Return False

      Case "numeric", "int"
        Return True

      Case "decimal"
        Return False

      Case "datetime"
        Return False

      Case Else
        Return False
    End Select
  End Function

  Public Function TipoCadena() As Boolean
    Select Case DataType.ToLower
      Case "string", "nvarchar", "varchar"
        Return True

      Case Else
        Return False
    End Select
  End Function

#End Region

#Region "IFX InfoBD"
  ''' <summary>
  ''' Overwrites type, length, scale and precision with what PropiedadesCampoBD reports for the
  ''' column. When it reports no type, the optional DataColumn supplies one. The locals shadow the
  ''' fields of the same name, so the fields are written through Me.
  ''' </summary>
  Public Sub InfoBD_Asignar(ByVal Tabla As String, ByVal Campo As String, Optional dc As DataColumn = Nothing)
    Dim NotacionHungara As String = ""
    Dim MaxLength As Integer
    Dim Scale As Integer
    Dim Precision As Integer
    zClsAplicacion.Sql.PropiedadesCampoBD(Tabla, Campo, NotacionHungara, MaxLength, Scale, Precision)
    ' Nothing happens if neither source gives a type. When falling back to the DataColumn, an
    ' unlisted .NET type leaves the name empty and nothing is assigned; scale and precision stay
    ' as PropiedadesCampoBD left them.
    If NotacionHungara <> "" OrElse dc IsNot Nothing Then
      If NotacionHungara = "" AndAlso dc IsNot Nothing Then
        Select Case dc.DataType.Name ' fuente:https://stackoverflow.com/questions/9009357/datacolumn-datatype-in-c-sharp
          Case "Boolean"
            NotacionHungara = "bit"
          Case "Int32"
            NotacionHungara = "int"
          Case "String"
            NotacionHungara = "string"
          Case "Decimal"
            NotacionHungara = "decimal"
          Case "DateTime"
            NotacionHungara = "datetime"
        End Select
        MaxLength = dc.MaxLength
        ' DataColumn.MaxLength is -1 for unlimited or non-text columns, and that is mapped to 0.
        If MaxLength < 0 Then MaxLength = 0
      End If
      If NotacionHungara <> "" Then
        ' A numeric column with decimals is handled as decimal so that it gets the decimal mask;
        ' for example numeric(10,2) becomes decimal with scale 2 and precision 10.
        If NotacionHungara = "numeric" AndAlso Scale > 0 Then NotacionHungara = "decimal"
        DataType = NotacionHungara
        Me.MaxLength = MaxLength
        Me.Scale = Scale
        Me.Precision = Precision
        ' Here a column default always replaces the current one.
        If dc IsNot Nothing AndAlso dc.DefaultValue IsNot DBNull.Value Then mValorPorDefecto = dc.DefaultValue
      End If
    End If
  End Sub
  ''' <summary>
  ''' Merges the database column into a restriction already set up by a preset, keeping the stricter
  ''' value of each limit.
  ''' </summary>
  Public Sub InfoBD_Sincronizar(ByVal Tabla As String, ByVal Campo As String, Optional dc As DataColumn = Nothing)
    Dim NotacionHungara As String = ""
    Dim MaxLength As Integer
    Dim Scale As Integer
    Dim Precision As Integer
    zClsAplicacion.Sql.PropiedadesCampoBD(Tabla, Campo, NotacionHungara, MaxLength, Scale, Precision)
    If NotacionHungara <> "" OrElse dc IsNot Nothing Then
      If NotacionHungara = "" AndAlso dc IsNot Nothing Then
        Select Case dc.DataType.Name  'fuente:https://stackoverflow.com/questions/9009357/datacolumn-datatype-in-c-sharp
          Case "Boolean"
            NotacionHungara = "bit"
          Case "Int32"
            NotacionHungara = "int"
          Case "String"
            NotacionHungara = "string"
          Case "Decimal"
            NotacionHungara = "decimal"
          Case "DateTime"
            NotacionHungara = "datetime"
        End Select
        MaxLength = dc.MaxLength
        If MaxLength < 0 Then MaxLength = 0
      End If
      If NotacionHungara <> "" Then
        If NotacionHungara = "numeric" AndAlso Scale > 0 Then NotacionHungara = "decimal"
        ' A decimal with zero length, scale and precision carries no usable limits, so the
        ' existing setup is left untouched.
        If NotacionHungara <> "decimal" OrElse MaxLength <> 0 OrElse Scale <> 0 OrElse Precision <> 0 Then
          DataType = NotacionHungara
          ' Text length keeps the smaller limit, and a restriction with no length takes the
          ' database one.
          If Me.MaxLength > MaxLength Or Me.MaxLength = 0 Then Me.MaxLength = MaxLength
          ' An unset scale is filled from the database, while a scale forced to 0 stays 0.
          If Me.Scale = 0 And Not ScaleForzadaACero Then Me.Scale = Scale
          If Me.Scale > Scale Then Me.Scale = Scale
          ' When the restriction keeps fewer decimals than the column, precision drops by the
          ' difference so the integer digits still match the column. For a decimal(18,4) column
          ' with Scale 2, Precision becomes 18 + (2 - 4) = 16.
          If Me.Scale < Scale Then Precision = Precision + (Me.Scale - Scale)
          ' And binds tighter than Or. The database precision is taken when it lowers a larger own
          ' value and is positive, or when no own precision was set.
          If Me.Precision > Precision And Precision > 0 Or Me.Precision = 0 Then Me.Precision = Precision
          ' Unlike InfoBD_Asignar, the column default is used only if no default exists yet.
          If mValorPorDefecto Is Nothing AndAlso dc IsNot Nothing AndAlso dc.DefaultValue IsNot DBNull.Value Then mValorPorDefecto = dc.DefaultValue
        End If
      End If
    End If
  End Sub

  Public Enum TipoAlineado
    NoEspecificado
    Izquierda
    Derecha
    Centro
  End Enum
  Public AlineadoForzado As TipoAlineado = TipoAlineado.NoEspecificado
  ''' <summary>
  ''' NoEspecificado is 0 and so tests false in the If, which means any other forced alignment wins.
  ''' Otherwise numeric, decimal and int align right and every other type aligns left.
  ''' </summary>
  Public Function AlineadoEfectivo() As TipoAlineado
    If AlineadoForzado Then Return AlineadoForzado
    If DataType.ToLower = "numeric" Then Return TipoAlineado.Derecha
    If DataType.ToLower = "decimal" Then Return TipoAlineado.Derecha
    If DataType.ToLower = "int" Then Return TipoAlineado.Derecha
    Return TipoAlineado.Izquierda
  End Function
  Public Function TieneAlineadoDerecha() As Boolean
    Return AlineadoEfectivo() = TipoAlineado.Derecha
  End Function
#End Region

#Region "IFX FuncionesAuxiliares"

  ''' <summary>
  ''' Sets the search table, filter and order; the empty-string defaults replace any earlier filter
  ''' or order.
  ''' </summary>
  Public Sub AddBasicInfo(ByVal sTabla As String, Optional ByVal sWhere As String = "", Optional ByVal sOrderBy As String = "")
    SQL_Tabla = sTabla
    SQL_Where = sWhere
    SQL_OrderBy = sOrderBy
  End Sub

  Public Sub AddInfoBotones(Optional ByVal ConBuscador As Boolean = True, Optional ByVal ConCombo As Boolean = False, Optional ByVal ConEnlace As Boolean = False)
    ColumnaBotonBusqueda = ConBuscador
    ColumnaBotonCombo = ConCombo
    ColumnaBotonEnlaceMto = ConEnlace
  End Sub

  Public Sub AddLabelInfo(ByVal sTabla As String, ByVal sBuscar As String, ByVal sMostrar As String)
    LabelTabla = sTabla
    LabelBuscar = sBuscar
    LabelMostrar = sMostrar
  End Sub

  ''' <summary>
  ''' Appends "key AS header" to SQL_Columnas and the width to SQL_AnchosColumna, keeping the two
  ''' lists aligned by position. A "*" or Nothing column list starts fresh. For example,
  ''' AddColumBuscar("Codigo", 8) then AddColumBuscar("Nombre", 30, "Descripcion") gives "Codigo AS
  ''' Codigo,Nombre AS Descripcion" and "8,30"; an omitted width is recorded as -1.
  ''' </summary>
  Public Sub AddColumBuscar(ByVal sKey As String, Optional ByVal AnchoCaracteres As Integer = -1, Optional ByVal sHeader As String = "")
    If SQL_Columnas Is Nothing OrElse SQL_Columnas = "*" Then SQL_Columnas = ""
    If SQL_AnchosColumna Is Nothing Then SQL_AnchosColumna = ""
    If sHeader = "" Then sHeader = sKey
    If SQL_Columnas = "" Then
      SQL_Columnas = sKey & " AS " & sHeader
    Else
      SQL_Columnas &= "," & sKey & " AS " & sHeader
    End If
    If SQL_AnchosColumna = "" Then
      SQL_AnchosColumna = AnchoCaracteres.ToString
    Else
      SQL_AnchosColumna &= "," & AnchoCaracteres.ToString
    End If
  End Sub

  ''' <summary>
  ''' Same as AddColumBuscar, for the combo column list and its widths.
  ''' </summary>
  Public Sub AddColumCombo(ByVal sKey As String, Optional ByVal AnchoCaracteres As Integer = -1, Optional ByVal sHeader As String = "")
    If SQLCombo_Columnas Is Nothing OrElse SQLCombo_Columnas = "*" Then SQLCombo_Columnas = ""
    If SQLCombo_AnchosColumna Is Nothing Then SQLCombo_AnchosColumna = ""
    If sHeader = "" Then sHeader = sKey
    If SQLCombo_Columnas = "" Then
      SQLCombo_Columnas = sKey & " AS " & sHeader
    Else
      SQLCombo_Columnas &= "," & sKey & " AS " & sHeader
    End If
    If SQLCombo_AnchosColumna = "" Then
      SQLCombo_AnchosColumna = AnchoCaracteres.ToString
    Else
      SQLCombo_AnchosColumna &= "," & AnchoCaracteres.ToString
    End If
  End Sub

#End Region

#Region "Infomaciones asociadas desde aplicación"

  ''' <summary>
  ''' Writes the display value looked up for Valor into the GridInfo_ColumnaDestino cell of the row.
  ''' A null or DBNull value clears the cell without any query.
  ''' </summary>
  Public Sub Grid_ActualizaInfoAsociada(ByVal Valor As Object, ByVal uFila As UltraGridRow)
    Dim sValor = zSQL.ValorToStringSQL(Valor)
    If Valor Is Nothing OrElse Valor Is DBNull.Value Then
      uFila.Cells(GridInfo_ColumnaDestino).Value = DBNull.Value
    Else
      If mTaLA Is Nothing Then mTaLA = New zTableAdapter
      If mDtLa Is Nothing Then mDtLa = New DataTable
      Dim sWhere As String
      ' The default filter matches GridInfo_Buscar to the value as converted by
      ' zSQL.ValorToStringSQL. A custom GridInfo_Where is used as is, and Valor then plays no part
      ' in the filter.
      If GridInfo_Where Is Nothing OrElse GridInfo_Where = "" Then
        sWhere = GridInfo_Buscar & "=" & sValor
      Else
        sWhere = GridInfo_Where
      End If
      ' The cached rows are searched first. Only on a miss does it query GridInfo_Tabla for the
      ' key and display columns into the same table, then search again. The filter string goes to
      ' both DataTable.Select and the query, so it must be valid in both.
      Dim dr As DataRow = zBuscarValorAsociado(sWhere)
      If dr Is Nothing Then
        mTaLA.Fill(mDtLa, GridInfo_Buscar & "," & GridInfo_Mostrar, GridInfo_Tabla, sWhere, "", False, False, "")
        dr = zBuscarValorAsociado(sWhere)
      End If
      If dr IsNot Nothing Then
        uFila.Cells(GridInfo_ColumnaDestino).Value = dr(GridInfo_Mostrar)
      Else
        ' With no match the error value is written, and it defaults to DBNull.
        If GridInfo_ValorError Is Nothing Then GridInfo_ValorError = DBNull.Value
        uFila.Cells(GridInfo_ColumnaDestino).Value = GridInfo_ValorError
      End If
    End If
  End Sub

  ''' <summary>
  ''' Returns the first cached row the filter matches, or Nothing when the cache is missing, empty
  ''' or has no match.
  ''' </summary>
  Private Function zBuscarValorAsociado(ByVal sWhere As String) As DataRow
    If mDtLa Is Nothing Then Return Nothing
    If mDtLa.Rows.Count <= 0 Then Return Nothing
    For Each dr In mDtLa.Select(sWhere)
      Return dr
    Next
    Return Nothing
  End Function


#End Region

#Region " IDisposable Support "

  ''' <summary>
  ''' Releases the resources once; disposedValue keeps later calls from repeating it. The disposing
  ''' flag does not change what is done.
  ''' </summary>
  Protected Overridable Sub Dispose(ByVal disposing As Boolean)
    If Not Me.disposedValue Then
      zLiberarRecursos()
    End If
    Me.disposedValue = True
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    Dispose(True)
    GC.SuppressFinalize(Me)
  End Sub
#End Region

  ''' <summary>
  ''' Drops the references to the default value, the SQL and label strings, the type name, the
  ''' adapter and the cache table.
  ''' </summary>
  Private Sub zLiberarRecursos()
    mValorPorDefecto = Nothing
    SQL_Tabla = Nothing
    SQL_Columnas = Nothing
    SQL_Where = Nothing
    SQL_OrderBy = Nothing
    SQL_AnchosColumna = Nothing

    IdentificadorAccion = Nothing

    mDataType = Nothing
    SQLCombo_Columnas = Nothing
    SQLCombo_AnchosColumna = Nothing

    ComandoMenuGeneral = Nothing
    LabelTabla = Nothing
    LabelBuscar = Nothing
    LabelMostrar = Nothing
    mTaLA = Nothing
    mDtLa = Nothing
  End Sub


End Class
