' Defines a print layout element, its barcode settings and a flat serializable snapshot of the
' element. ElementoDisenyo holds everything drawn for one element (bounds, text, font, colours,
' border pen, linked field and conditions, barcode settings) behind the zIImpresionElementos
' interface. PropiedadesCodBarras copies values both ways between an element, itself and an
' AbcnetDual barcode control. zClsImpesionElementosXML copies any element into plain public fields
' and structures. XMLAElementoDisenyo later rebuilds the colours, Font and Pen from those parts
' onto a target element. Option Strict Off lets enums, Long, Byte, Single and Integer convert into
' each other implicitly along this path.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Xml.Serialization

''' <summary>
''' Plain state holder for one element of a print layout. It has no drawing logic, and each property
''' maps one to one onto a private field.
''' </summary>
Public Class ElementoDisenyo
    Implements zIImpresionElementos

    Private _zAlineacionTexto As zModImpresionDeclaracions.enumAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA
    ''' <summary>
    ''' Position and size of the element. It starts as Rectangle.Empty, so an element has zero size
    ''' until its bounds are assigned.
    ''' </summary>
    Private _zBordes As Rectangle = Rectangle.Empty
    Private _zKeyCampoAsociado As String = ""
    Private _zCodSeccion As Integer = 0 'Para poder controlar la resta de alto al hacer multiline
    Private _zColorFondo As Color = Color.White
    Private _zColorFuente As Color = Color.Black
    Private _zFuente As Font
    Private _zNombreFicheroImagen As String = ""
    ''' <summary>
    ''' Left unset here. Both constructors assign it, so a pen always exists after construction.
    ''' </summary>
    Private _zPenBorde As Pen
    Private _zTexto As String = ""
    Private _zTipoDeControl As zModImpresionDeclaracions.TipoElemento = zModImpresionDeclaracions.TipoElemento.TEXTO
    Private _zKeyTablaAsociada As String = ""
    Private _zFormatoTextoAsociado As String = ""
    ''' <summary>
    ''' The three condition/result pairs start with condition Nada and empty results.
    ''' </summary>
    Private _zCondicion1 As zModImpresionDeclaracions.enumCondicionesCamposAsociados = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
    Private _zCondicion2 As zModImpresionDeclaracions.enumCondicionesCamposAsociados = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
    Private _zCondicion3 As zModImpresionDeclaracions.enumCondicionesCamposAsociados = zModImpresionDeclaracions.enumCondicionesCamposAsociados.Nada
    Private _zResultado1 As String = ""
    Private _zResultado2 As String = ""
    Private _zResultado3 As String = ""
    Private _zCodCondiciones As Integer = 0
    ''' <summary>
    ''' Stays Nothing unless barcode settings are assigned. ActualizarControlDesdePropiedades reads
    ''' zCodBarras.Orientacion from the element, so it needs this set.
    ''' </summary>
    Private _zCodBarras As PropiedadesCodBarras = Nothing
    Private _zNombreCampoAsociado As String = ""
    Private _zTipoMultiline As zModImpresionDeclaracions.enumTipoMultiline = zModImpresionDeclaracions.enumTipoMultiline.NoMultiLine

#Region "Constructor"
    'Crear
    Public Sub New()

        ' The default border is invisible: a transparent pen of width zero.
        zPenBorde = New Pen(Color.Transparent, 0) With {.Width = 0}

        ' font y su cacho
        zFuente = SystemFonts.DefaultFont
    End Sub
    ''' <summary>
    ''' Copy constructor. It takes every value from another element through the interface, so the
    ''' source can be any implementation.
    ''' </summary>
    Public Sub New(ElDis As zIImpresionElementos)
        zCodSeccion = ElDis.zCodSeccion
        zKeyCampoAsociado = ElDis.zKeyCampoAsociado
        zKeyTablaAsociada = ElDis.zKeyTablaAsociada

        zCondicion1 = ElDis.zCondicion1
        zCondicion2 = ElDis.zCondicion2
        zCondicion3 = ElDis.zCondicion3
        zResultado1 = ElDis.zResultado1
        zResultado2 = ElDis.zResultado2
        zResultado3 = ElDis.zResultado3

        zTipoDeControl = ElDis.zTipoDeControl
        zTexto = ElDis.zTexto
        ' The font is cloned, so the copy owns its own Font. The source font must not be Nothing
        ' here, and Clone's Object result is converted implicitly because Option Strict is Off.
        zFuente = ElDis.zFuente.Clone

        zAlineacionTexto = ElDis.zAlineacionTexto
        zFormatoTextoAsociado = ElDis.zFormatoTextoAsociado

        zColorFuente = ElDis.zColorFuente
        zColorFondo = ElDis.zColorFondo
        zNombreFicheroImagen = ElDis.zNombreFicheroImagen

        ' The pen and the barcode settings are assigned, not cloned, so both elements refer to the
        ' same instances. Changing the pen width or barcode type on one is seen by the other.
        zPenBorde = ElDis.zPenBorde
        zBordes = ElDis.zBordes

        zCodCondiciones = ElDis.zCodCondiciones
        zNombreCampoAsociado = ElDis.zNombreCampoAsociado

        zCodBarras = ElDis.zCodBarras

        zTipoMultiline = ElDis.zTipoMultiline
    End Sub

#End Region

#Region "Variables publicas"
    ''' <summary>
    ''' These properties pass values straight through with no validation, so setters accept Nothing
    ''' and any enum value.
    ''' </summary>
    Public Property zAlineacionTexto As zModImpresionDeclaracions.enumAlineacionTexto Implements zIImpresionElementos.zAlineacionTexto
        Get
            Return _zAlineacionTexto
        End Get
        Set(value As zModImpresionDeclaracions.enumAlineacionTexto)
            _zAlineacionTexto = value
        End Set
    End Property

    Public Property zBordes As Rectangle Implements zIImpresionElementos.zBordes
        Get
            Return _zBordes
        End Get
        Set(value As Rectangle)
            _zBordes = value
        End Set
    End Property
    Public Property zKeyCampoAsociado As String Implements zIImpresionElementos.zKeyCampoAsociado
        Get
            Return _zKeyCampoAsociado
        End Get
        Set(value As String)
            _zKeyCampoAsociado = value
        End Set
    End Property
    Public Property zCodSeccion As Integer Implements zIImpresionElementos.zCodSeccion
        Get
            Return _zCodSeccion
        End Get
        Set(value As Integer)
            _zCodSeccion = value
        End Set
    End Property
    Public Property zColorFondo As Color Implements zIImpresionElementos.zColorFondo
        Get
            Return _zColorFondo
        End Get
        Set(value As Color)
            _zColorFondo = value
        End Set
    End Property

    Public Property zColorFuente As Color Implements zIImpresionElementos.zColorFuente
        Get
            Return _zColorFuente
        End Get
        Set(value As Color)
            _zColorFuente = value
        End Set
    End Property
    Public Property zFuente As Font Implements zIImpresionElementos.zFuente
        Get
            Return _zFuente
        End Get
        Set(value As Font)
            _zFuente = value
        End Set
    End Property

    Public Property zNombreFicheroImagen As String Implements zIImpresionElementos.zNombreFicheroImagen
        Get
            Return _zNombreFicheroImagen
        End Get
        Set(value As String)
            _zNombreFicheroImagen = value
        End Set
    End Property
    Public Property zPenBorde As Pen Implements zIImpresionElementos.zPenBorde
        Get
            Return _zPenBorde
        End Get
        Set(value As Pen)
            _zPenBorde = value
        End Set
    End Property

    Public Property zTexto As String Implements zIImpresionElementos.zTexto
        Get
            Return _zTexto
        End Get
        Set(value As String)
            _zTexto = value
        End Set
    End Property
    Public Property zTipoDeControl As zModImpresionDeclaracions.TipoElemento Implements zIImpresionElementos.zTipoDeControl
        Get
            Return _zTipoDeControl
        End Get
        Set(value As zModImpresionDeclaracions.TipoElemento)
            _zTipoDeControl = value
        End Set
    End Property
    Public Property zKeyTablaAsociada As String Implements zIImpresionElementos.zKeyTablaAsociada
        Get
            Return _zKeyTablaAsociada
        End Get
        Set(value As String)
            _zKeyTablaAsociada = value
        End Set
    End Property

    Public Property zFormatoTextoAsociado As String Implements zIImpresionElementos.zFormatoTextoAsociado
        Get
            Return _zFormatoTextoAsociado
        End Get
        Set(value As String)
            _zFormatoTextoAsociado = value
        End Set
    End Property
    Public Property zCondicion1 As zModImpresionDeclaracions.enumCondicionesCamposAsociados Implements zIImpresionElementos.zCondicion1
        Get
            Return _zCondicion1
        End Get
        Set(value As zModImpresionDeclaracions.enumCondicionesCamposAsociados)
            _zCondicion1 = value
        End Set
    End Property
    Public Property zCondicion2 As zModImpresionDeclaracions.enumCondicionesCamposAsociados Implements zIImpresionElementos.zCondicion2
        Get
            Return _zCondicion2
        End Get
        Set(value As zModImpresionDeclaracions.enumCondicionesCamposAsociados)
            _zCondicion2 = value
        End Set
    End Property
    Public Property zCondicion3 As zModImpresionDeclaracions.enumCondicionesCamposAsociados Implements zIImpresionElementos.zCondicion3
        Get
            Return _zCondicion3
        End Get
        Set(value As zModImpresionDeclaracions.enumCondicionesCamposAsociados)
            _zCondicion3 = value
        End Set
    End Property
    Public Property zResultado1 As String Implements zIImpresionElementos.zResultado1
        Get
            Return _zResultado1
        End Get
        Set(value As String)
            _zResultado1 = value
        End Set
    End Property
    Public Property zResultado2 As String Implements zIImpresionElementos.zResultado2
        Get
            Return _zResultado2
        End Get
        Set(value As String)
            _zResultado2 = value
        End Set
    End Property

    Public Property zResultado3 As String Implements zIImpresionElementos.zResultado3
        Get
            Return _zResultado3
        End Get
        Set(value As String)
            _zResultado3 = value
        End Set
    End Property
    Public Property zCodCondiciones As Integer Implements zIImpresionElementos.zCodCondiciones
        Get
            Return _zCodCondiciones
        End Get
        Set(value As Integer)
            _zCodCondiciones = value
        End Set
    End Property
    Public Property zCodBarras As PropiedadesCodBarras Implements zIImpresionElementos.zCodBarras
        Get
            Return _zCodBarras
        End Get
        Set(value As PropiedadesCodBarras)
            _zCodBarras = value
        End Set
    End Property
    Public Property zNombreCampoAsociado As String Implements zIImpresionElementos.zNombreCampoAsociado
        Get
            Return _zNombreCampoAsociado
        End Get
        Set(value As String)
            _zNombreCampoAsociado = value
        End Set
    End Property
    Public Property zTipoMultiline As zModImpresionDeclaracions.enumTipoMultiline Implements zIImpresionElementos.zTipoMultiline
        Get
            Return _zTipoMultiline
        End Get
        Set(value As zModImpresionDeclaracions.enumTipoMultiline)
            _zTipoMultiline = value
        End Set
    End Property

#End Region

End Class

''' <summary>
''' Barcode options stored with an element and serialized with it. They move to and from an
''' AbcnetDual control through the two methods below.
''' </summary>
<Serializable()>
Public Class PropiedadesCodBarras
    Implements ICloneable

#Region "Variables"
    ''' <summary>
    ''' The default code type value is 8, and it is passed unchanged to the control's CodeTypeValue.
    ''' Being below 80, it takes the non-2D branch when applied.
    ''' </summary>
    Private _Tipo As Integer = 8
    Private _Orientacion As Integer = 0
    Private _DigitoControlCalcular As Boolean = False
    Private _DigitoControlMostrar As Boolean = False
    Private _TextoMostrar As Boolean = True
    ''' <summary>
    ''' Combined with TextoMostrar in Clone, so disabling text forces the clone to hide it.
    ''' </summary>
    Private _TextoHabilitado As Boolean = True
    ''' <summary>
    ''' Reaches the control's StartMode only for code types of 80 or more. Other types always get
    ''' StartMode 0.
    ''' </summary>
    Private _TipoDatos2D As Integer = 0
    ''' <summary>
    ''' Set only from the argument of ActualizarPropiedadesDesdeControl, never from the control
    ''' itself.
    ''' </summary>
    Private _CodCompuesto As Decimal = 0
#End Region

#Region "Constructor"
    Public Sub New()

    End Sub

#End Region

#Region "Propiedades Publicas"
    Public Property Tipo As Integer
        Get
            Return Me._Tipo
        End Get
        Set(ByVal value As Integer)
            Me._Tipo = value
        End Set
    End Property

    Public Property Orientacion As Integer
        Get
            Return Me._Orientacion
        End Get
        Set(ByVal value As Integer)
            Me._Orientacion = value
        End Set
    End Property
    Public Property DigitoControlCalcular As Boolean
        Get
            Return Me._DigitoControlCalcular
        End Get
        Set(ByVal value As Boolean)
            Me._DigitoControlCalcular = value
        End Set
    End Property
    Public Property DigitoControlMostrar As Boolean
        Get
            Return Me._DigitoControlMostrar
        End Get
        Set(ByVal value As Boolean)
            Me._DigitoControlMostrar = value
        End Set
    End Property
    Public Property TextoMostrar As Boolean
        Get
            Return Me._TextoMostrar
        End Get
        Set(ByVal value As Boolean)
            Me._TextoMostrar = value
        End Set
    End Property
    Public Property TextoHabilitado As Boolean
        Get
            Return Me._TextoHabilitado
        End Get
        Set(ByVal value As Boolean)
            Me._TextoHabilitado = value
        End Set
    End Property
    Public Property TipoDatos2D As Integer
        Get
            Return Me._TipoDatos2D
        End Get
        Set(ByVal value As Integer)
            Me._TipoDatos2D = value
        End Set
    End Property
    Public Property CodCompuesto As Decimal
        Get
            Return Me._CodCompuesto
        End Get
        Set(ByVal value As Decimal)
            Me._CodCompuesto = value
        End Set
    End Property

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Pushes the element's common look, then this object's barcode options, into the control.
    ''' Later assignments win over earlier ones. Orientation is set first from Elemento.zCodBarras
    ''' and then again from Me, so when Me is another instance its value is the one kept.
    ''' </summary>
    Public Sub ActualizarControlDesdePropiedades(CodBarras As AbcnetDualLib.AbcnetDual, Elemento As zIImpresionElementos)

        ' propiedades comunes a cualquier objeto
        CodBarras.Caption = Elemento.zTexto.Trim
        ' A new Font is built from the element's font, so the control gets its own instance.
        CodBarras.Font = New Font(Elemento.zFuente, Elemento.zFuente.Style)
        CodBarras.ForeColor = Elemento.zColorFuente
        CodBarras.BackColor = Elemento.zColorFondo
        CodBarras.Orientation = Elemento.zCodBarras.Orientacion

        ' Only the three listed alignments are mapped. Any other value leaves the control's
        ' current TextAlign as it was.
        Select Case Elemento.zAlineacionTexto
            Case zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO
                CodBarras.TextAlign = StringAlignment.Center
            Case zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
                CodBarras.TextAlign = StringAlignment.Far
            Case zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA
                CodBarras.TextAlign = StringAlignment.Near
        End Select

        ' tipo de codigo de barras
        CodBarras.CodeTypeValue = Me.Tipo
        CodBarras.Orientation = Me.Orientacion

        ' opciones en caso de no ser 2D
        If CodBarras.CodeTypeValue < 80 Then
            CodBarras.ShowText = Me.TextoMostrar
            CodBarras.ShowCheckdigit = Me.DigitoControlMostrar
            CodBarras.AutoCheckdigit = Me.DigitoControlCalcular

            CodBarras.StartMode = 0
        Else
            ' en caso contrario grabamos 2D
            CodBarras.ShowText = False
            CodBarras.ShowCheckdigit = False
            CodBarras.AutoCheckdigit = False

            CodBarras.StartMode = Me.TipoDatos2D
            ' CodeType is compared after CodeTypeValue was assigned, so it reflects the type just
            ' chosen.
            If CodBarras.CodeType = AbcnetDualLib.AbcnetDual.bCode.eDataMatrix Then
                CodBarras.SecurityLevel = 2  'recomendado para datamatrix
            End If
        End If

        ' la y me la cargo
        If CodBarras.CodeType = AbcnetDualLib.AbcnetDual.bCode.ePdf417 Then
            ' This runs after the type is set, so the Y multiplier always matches the final code
            ' type, overriding any earlier value on the control.
            CodBarras.Ymultiplier = 34
        Else
            CodBarras.Ymultiplier = 3
        End If

    End Sub

    ''' <summary>
    ''' Reverse of ActualizarControlDesdePropiedades. It reads the control back into this object and
    ''' into the element. TextoHabilitado is not read, so it keeps its previous value, and the
    ''' element's bounds, pen and linked field stay untouched.
    ''' </summary>
    Public Sub ActualizarPropiedadesDesdeControl(CodBarras As AbcnetDualLib.AbcnetDual, Elemento As zIImpresionElementos, CodCompuesto As Decimal)

        Me.Tipo = CodBarras.CodeTypeValue
        Me.TipoDatos2D = CodBarras.StartMode
        Me.Orientacion = CodBarras.Orientation
        Me.TextoMostrar = CodBarras.ShowText
        Me.DigitoControlCalcular = CodBarras.AutoCheckdigit
        Me.DigitoControlMostrar = CodBarras.ShowCheckdigit

        'TEXTO
        Elemento.zTexto = CodBarras.Caption.Trim

        'COLORES
        Elemento.zColorFondo = CodBarras.BackColor
        ' Colours come back as the control reports them, so a named colour may return as a plain
        ' ARGB colour, which changes how the snapshot later stores it.
        Elemento.zColorFuente = CodBarras.ForeColor

        'FUENTE
        Elemento.zFuente = New Font(CodBarras.Font, CodBarras.Font.Style)

        'ALINEAMIENTO
        Select Case CodBarras.TextAlign
            ' Alignments other than these three leave the element's alignment unchanged.
            Case Drawing.StringAlignment.Center
                Elemento.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.CENTRADO
            Case Drawing.StringAlignment.Far
                Elemento.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.DERECHA
            Case Drawing.StringAlignment.Near
                Elemento.zAlineacionTexto = zModImpresionDeclaracions.enumAlineacionTexto.IZQUIERDA
        End Select

        ' Stored from the caller's argument, because the control supplies no such value.
        Me.CodCompuesto = CodCompuesto

    End Sub

    ''' <summary>
    ''' Field-by-field copy into a new instance. Example: TextoMostrar True with TextoHabilitado
    ''' False gives a clone with TextoMostrar False and TextoHabilitado False.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Dim obj As New PropiedadesCodBarras
        obj.Tipo = Me.Tipo
        obj.TipoDatos2D = Me.TipoDatos2D
        obj.Orientacion = Me.Orientacion
        obj.TextoHabilitado = Me.TextoHabilitado
        obj.TextoMostrar = Me.TextoMostrar And Me.TextoHabilitado
        obj.DigitoControlCalcular = Me.DigitoControlCalcular
        obj.DigitoControlMostrar = Me.DigitoControlMostrar
        obj.CodCompuesto = Me.CodCompuesto
        Return obj
    End Function

#End Region

End Class

#Region "NuevasXML"
''' <summary>
''' Snapshot of an element as public fields and nested structures. Font, Pen and Color are stored as
''' simple parts, so they can be serialized and rebuilt later.
''' </summary>
<Serializable>
Public Class zClsImpesionElementosXML
    <Serializable>
    Public Structure GeneralXML
        Public Tipo As zModImpresionDeclaracions.TipoElemento
        Public Borde As Rectangle
        Public ColorFondo As ColorXML
        Public Texto As String
        Public NombreFicheroImagen As String
        Public CodSeccion As Integer
        Public AlineacionTexto As zModImpresionDeclaracions.enumAlineacionTexto
        Public CodCondiciones As Integer
        ''' <summary>
        ''' Holds the multiline enum as a Byte through implicit conversion, so enum values must fit
        ''' in 0 to 255.
        ''' </summary>
        Public TipoMultiline As Byte
    End Structure
    <Serializable>
    Public Structure ColorXML
        Public EsNombre As Boolean
        Public ARGB As Integer
        Public Nombre As String
    End Structure
    <Serializable>
    Public Structure FuenteXML
        Public Nombre As String
        ''' <summary>
        ''' The font is kept as family name, unit, size and style, enough for XMLAElementoDisenyo to
        ''' construct a new Font. The font colour travels with it.
        ''' </summary>
        Public UnidadesGraficas As GraphicsUnit
        Public Tamanyo As Single
        Public Estilo As FontStyle
        Public Color As ColorXML
    End Structure
    <Serializable>
    Public Structure BordeXML
        ''' <summary>
        ''' Integer width. The pen's Single width is rounded when stored here.
        ''' </summary>
        Public Anchura As Integer
        Public Trama As System.Drawing.Drawing2D.DashStyle
        Public Color As ColorXML
    End Structure
    <Serializable>
    Public Structure CampoAsociadoXML
        Public NombreCampoAsociado As String
        Public KeyTabla As String
        Public KeyCampo As String
        Public Formato As String
        ''' <summary>
        ''' Conditions are stored as Long and converted implicitly back to the condition enum on
        ''' load.
        ''' </summary>
        Public Condicion1 As Long
        Public Condicion2 As Long
        Public Condicion3 As Long
        Public Resultado1 As String
        Public Resultado2 As String
        Public Resultado3 As String
    End Structure
    Public XGeneral As GeneralXML
    Public XFuente As FuenteXML
    Public XpenBorde As BordeXML
    Public XCampoAsociado As CampoAsociadoXML

    ''' <summary>
    ''' Refers to the element's own barcode settings object, not a copy, and is Nothing when the
    ''' element has none.
    ''' </summary>
    Public XPropiedadesCodBarras As PropiedadesCodBarras = Nothing

    ''' <summary>
    ''' Empty constructor used when an instance is created before its public fields are filled, as
    ''' deserialization does.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Fills the snapshot from any element. Sections are filled independently, so a section whose
    ''' source is missing keeps default field values.
    ''' </summary>
    Public Sub New(Elemento As zIImpresionElementos)
        With Elemento

            XGeneral.Borde = Elemento.zBordes
            XGeneral.Tipo = Elemento.zTipoDeControl
            XGeneral.Texto = Elemento.zTexto
            XGeneral.CodSeccion = Elemento.zCodSeccion
            XGeneral.AlineacionTexto = Elemento.zAlineacionTexto
            XGeneral.CodCondiciones = Elemento.zCodCondiciones
            XGeneral.TipoMultiline = Elemento.zTipoMultiline
            XPropiedadesCodBarras = Elemento.zCodBarras
            ' Parsed as (key Is Nothing) = False. The linked field block is skipped only for a
            ' Nothing key, so an empty string key still copies every linked field value.
            If Elemento.zKeyCampoAsociado Is Nothing = False Then
                XCampoAsociado.NombreCampoAsociado = Elemento.zNombreCampoAsociado
                XCampoAsociado.KeyCampo = Elemento.zKeyCampoAsociado
                XCampoAsociado.KeyTabla = Elemento.zKeyTablaAsociada
                XCampoAsociado.Formato = Elemento.zFormatoTextoAsociado

                XCampoAsociado.Condicion1 = Elemento.zCondicion1
                XCampoAsociado.Condicion2 = Elemento.zCondicion2
                XCampoAsociado.Condicion3 = Elemento.zCondicion3
                XCampoAsociado.Resultado1 = Elemento.zResultado1
                XCampoAsociado.Resultado2 = Elemento.zResultado2
                XCampoAsociado.Resultado3 = Elemento.zResultado3
            End If

            ' Named colours are saved by name and others as ARGB. Example: Color.White stores
            ' EsNombre True and Nombre "White". A colour from Color.FromArgb(255, 0, 0) is not
            ' named, so it stores EsNombre False and its ARGB integer.
            With Elemento.zColorFondo
                XGeneral.ColorFondo.EsNombre = .IsNamedColor
                If XGeneral.ColorFondo.EsNombre Then
                    XGeneral.ColorFondo.Nombre = .Name
                Else
                    XGeneral.ColorFondo.ARGB = .ToArgb
                End If
            End With

            ' Only ArgumentException is caught while reading the pen. If one is raised, the border
            ' fields already set keep their values and the rest stay at defaults, while the
            ' snapshot continues.
            Try
                With Elemento.zPenBorde
                    ' The Single width is converted to Integer with banker's rounding: 1.5 becomes
                    ' 2, 2.5 becomes 2 and 0.4 becomes 0.
                    XpenBorde.Anchura = .Width
                    XpenBorde.Trama = .DashStyle

                    XpenBorde.Color.EsNombre = .Color.IsNamedColor
                    If XpenBorde.Color.EsNombre Then
                        XpenBorde.Color.Nombre = .Color.Name
                    Else
                        XpenBorde.Color.ARGB = .Color.ToArgb
                    End If
                End With
            Catch ex As ArgumentException
            End Try


            ' With no font, XFuente stays at its defaults, including the font colour. The font
            ' colour is only recorded alongside a font.
            If Elemento.zFuente IsNot Nothing Then
                With Elemento.zFuente
                    XFuente.Nombre = .FontFamily.Name
                    XFuente.UnidadesGraficas = .Unit
                    XFuente.Tamanyo = .Size
                    XFuente.Estilo = .Style

                    XFuente.Color.EsNombre = Elemento.zColorFuente.IsNamedColor
                    If XFuente.Color.EsNombre Then
                        XFuente.Color.Nombre = Elemento.zColorFuente.Name
                    Else
                        XFuente.Color.ARGB = Elemento.zColorFuente.ToArgb
                    End If

                End With
            End If

            ' solo si es imagen 
            If Elemento.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.IMAGEN Then
                ' Non-image elements leave NombreFicheroImagen as Nothing in the snapshot.
                XGeneral.NombreFicheroImagen = Elemento.zNombreFicheroImagen
            End If
        End With
    End Sub

    ''' <summary>
    ''' Writes the snapshot onto an existing element through the interface. It creates a new Font
    ''' and a new Pen for it, while the barcode settings object is shared with the snapshot.
    ''' </summary>
    Public Sub XMLAElementoDisenyo(ipanelr As zIImpresionElementos)

        'GENERAL

        If XGeneral.Tipo = zModImpresionDeclaracions.TipoElemento.IMAGEN Then
            ' For non-image snapshots the target keeps its current image file name.
            ipanelr.zNombreFicheroImagen = XGeneral.NombreFicheroImagen
        End If
        ipanelr.zTexto = XGeneral.Texto
        ipanelr.zBordes = XGeneral.Borde
        ipanelr.zCodSeccion = XGeneral.CodSeccion
        ipanelr.zAlineacionTexto = XGeneral.AlineacionTexto
        ' Byte back to the multiline enum by implicit conversion.
        ipanelr.zTipoMultiline = XGeneral.TipoMultiline
        ipanelr.zTipoDeControl = XGeneral.Tipo

        'CAMPOS ASOCIADOS
        ipanelr.zNombreCampoAsociado = XCampoAsociado.NombreCampoAsociado
        ipanelr.zKeyCampoAsociado = XCampoAsociado.KeyCampo
        ipanelr.zKeyTablaAsociada = XCampoAsociado.KeyTabla
        ipanelr.zFormatoTextoAsociado = XCampoAsociado.Formato

        ' Long values are converted to the condition enum without range checks, so a number
        ' outside the enum is kept as is.
        ipanelr.zCondicion1 = XCampoAsociado.Condicion1
        ipanelr.zCondicion2 = XCampoAsociado.Condicion2
        ipanelr.zCondicion3 = XCampoAsociado.Condicion3
        ipanelr.zResultado1 = XCampoAsociado.Resultado1
        ipanelr.zResultado2 = XCampoAsociado.Resultado2
        ipanelr.zResultado3 = XCampoAsociado.Resultado3
        ipanelr.zCodCondiciones = XGeneral.CodCondiciones

        ' Assigns the same instance held by the snapshot. Both then share it, and it is Nothing if
        ' the snapshot had none.
        ipanelr.zCodBarras = XPropiedadesCodBarras
        'COLORES

        If XGeneral.ColorFondo.EsNombre Then
            ' Mirrors the save step. A name goes through Color.FromName, and otherwise the ARGB
            ' integer is turned back into a colour.
            ipanelr.zColorFondo = Color.FromName(XGeneral.ColorFondo.Nombre)
        Else
            ipanelr.zColorFondo = Color.FromArgb(XGeneral.ColorFondo.ARGB)
        End If

        ' The stored size must be positive, because the Font constructor rejects zero or less. A
        ' snapshot taken from an element without a font keeps size 0.
        ipanelr.zFuente = New Font(XFuente.Nombre, XFuente.Tamanyo, XFuente.Estilo, XFuente.UnidadesGraficas)
        If XFuente.Color.EsNombre Then
            ipanelr.zColorFuente = Color.FromName(XFuente.Color.Nombre)
        Else
            ipanelr.zColorFuente = Color.FromArgb(XFuente.Color.ARGB)
        End If
        If XpenBorde.Color.EsNombre Then
            ' A new pen is built from the stored colour and integer width, and the target takes it
            ' as its border pen.
            ipanelr.zPenBorde = New Pen(Color.FromName(XpenBorde.Color.Nombre), XpenBorde.Anchura)
        Else
            ipanelr.zPenBorde = New Pen(Color.FromArgb(XpenBorde.Color.ARGB), XpenBorde.Anchura)
        End If
        ipanelr.zPenBorde.Width = XpenBorde.Anchura
        ' The Pen constructor takes only colour and width, so the dash style is restored
        ' afterwards.
        ipanelr.zPenBorde.DashStyle = XpenBorde.Trama

    End Sub

End Class
#End Region
