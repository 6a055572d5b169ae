''' <summary>
''' Holds one serializable line of a web cart: a unit count, the cart items it groups, shipping
''' contact fields, customer and wholesaler references, and several Boolean flags. Every member
''' except the constructors is a plain field-backed property with no validation, so values are
''' stored exactly as callers set them. The parameterized constructor is the only place that adjusts
''' input: it clamps negative units to zero and appends the given items to the list created when the
''' field is initialized. Because the class is Serializable, every private field travels with an
''' instance, including the item list, so each CarritoWebItem must be serializable too.
''' </summary>
<Serializable()>
Public Class CarritoWebLinea

    ''' <summary>
    ''' The setter accepts any value, negatives included, because only the parameterized constructor
    ''' clamps.
    ''' </summary>
    Private _Uds As Integer
    Public Property Uds() As Integer
        Get
            Return _Uds
        End Get
        Set(ByVal value As Integer)
            _Uds = value
        End Set
    End Property

    ''' <summary>
    ''' The list is created eagerly, so Items is not Nothing on a fresh instance. The setter stores
    ''' the caller's list reference rather than a copy, so later changes to that list show up here.
    ''' </summary>
    Private _Items As New List(Of CarritoWebItem)
    Public Property Items() As List(Of CarritoWebItem)
        Get
            Return _Items
        End Get
        Set(ByVal value As List(Of CarritoWebItem))
            _Items = value
        End Set
    End Property


    Private _NombreDistribuidorParaMantenimiento As String
    Public Property NombreDistribuidorParaMantenimiento() As String
        Get
            Return _NombreDistribuidorParaMantenimiento
        End Get
        Set(ByVal value As String)
            _NombreDistribuidorParaMantenimiento = value
        End Set
    End Property

    ''' <summary>
    ''' Reads 0 until it is set, because Long fields are zero-initialized.
    ''' </summary>
    Private _CodigoRegistroParaModificacion As Long
    Public Property CodigoRegistroParaModificacion() As Long
        Get
            Return _CodigoRegistroParaModificacion
        End Get
        Set(ByVal value As Long)
            _CodigoRegistroParaModificacion = value
        End Set
    End Property

    ''' <summary>
    ''' Starts as an empty string, so a fresh instance reads "" here, while the shipping string
    ''' fields below read Nothing.
    ''' </summary>
    Private _RegistroCompletoOriginal As String = ""
    Public Property RegistroCompletoOriginal() As String
        Get
            Return _RegistroCompletoOriginal
        End Get
        Set(ByVal value As String)
            _RegistroCompletoOriginal = value
        End Set
    End Property


    Private _CodigoSeguridad As String
    Public Property CodigoSeguridad() As String
        Get
            Return _CodigoSeguridad
        End Get
        Set(ByVal value As String)
            _CodigoSeguridad = value
        End Set
    End Property


    Private _TipoContratoSubscripcionWeb As EnumeracionesVentaWeb.TipoContratoSubscripcionWeb
    Public Property TipoContratoSubscripcionWeb() As EnumeracionesVentaWeb.TipoContratoSubscripcionWeb
        Get
            Return _TipoContratoSubscripcionWeb
        End Get
        Set(ByVal value As EnumeracionesVentaWeb.TipoContratoSubscripcionWeb)
            _TipoContratoSubscripcionWeb = value
        End Set
    End Property

    ''' <summary>
    ''' The shipping fields from here through MailEnvio have no initializer and read as Nothing
    ''' until they are set.
    ''' </summary>
    Private _PersonaContactoEnvio As String
    Public Property PersonaContactoEnvio() As String
        Get
            Return _PersonaContactoEnvio
        End Get
        Set(ByVal value As String)
            _PersonaContactoEnvio = value
        End Set
    End Property


    Private _DireccionEnvio As String
    Public Property DireccionEnvio() As String
        Get
            Return _DireccionEnvio
        End Get
        Set(ByVal value As String)
            _DireccionEnvio = value
        End Set
    End Property

    Private _CodigoPostalEnvio As String
    Public Property CodigoPostalEnvio() As String
        Get
            Return _CodigoPostalEnvio
        End Get
        Set(ByVal value As String)
            _CodigoPostalEnvio = value
        End Set
    End Property

    Private _PoblacionEnvio As String
    Public Property PoblacionEnvio() As String
        Get
            Return _PoblacionEnvio
        End Get
        Set(ByVal value As String)
            _PoblacionEnvio = value
        End Set
    End Property

    Private _ProvinciaEnvio As String
    Public Property ProvinciaEnvio() As String
        Get
            Return _ProvinciaEnvio
        End Get
        Set(ByVal value As String)
            _ProvinciaEnvio = value
        End Set
    End Property

    Private _TelefonoEnvio As String
    Public Property TelefonoEnvio() As String
        Get
            Return _TelefonoEnvio
        End Get
        Set(ByVal value As String)
            _TelefonoEnvio = value
        End Set
    End Property

    Private _MailEnvio As String
    Public Property MailEnvio() As String
        Get
            Return _MailEnvio
        End Get
        Set(ByVal value As String)
            _MailEnvio = value
        End Set
    End Property


    ''' <summary>
    ''' Starts empty, as ReferenciaMayorista does below.
    ''' </summary>
    Private _ReferenciaPedidoCliente As String = ""
    Public Property ReferenciaPedidoCliente() As String
        Get
            Return _ReferenciaPedidoCliente
        End Get
        Set(ByVal value As String)
            _ReferenciaPedidoCliente = value
        End Set
    End Property

    Private _ReferenciaMayorista As String = ""
    Public Property ReferenciaMayorista() As String
        Get
            Return _ReferenciaMayorista
        End Get
        Set(ByVal value As String)
            _ReferenciaMayorista = value
        End Set
    End Property


    ''' <summary>
    ''' This flag and the flags below read False until they are set.
    ''' </summary>
    Private _ActualizarDireccion As Boolean
    Public Property ActualizarDireccion() As Boolean
        Get
            Return _ActualizarDireccion
        End Get
        Set(ByVal value As Boolean)
            _ActualizarDireccion = value
        End Set
    End Property


    Private _Observaciones_NombreLocal As String
    Public Property Observaciones_NombreLocal() As String
        Get
            Return _Observaciones_NombreLocal
        End Get
        Set(ByVal value As String)
            _Observaciones_NombreLocal = value
        End Set
    End Property


    Private _CambioDe_KitNF_KitManager As Boolean
    Public Property CambioDe_KitNF_KitManager() As Boolean
        Get
            Return _CambioDe_KitNF_KitManager
        End Get
        Set(ByVal value As Boolean)
            _CambioDe_KitNF_KitManager = value
        End Set
    End Property

    Private _CambioDe_KitUPDATE_KitManager As Boolean
    Public Property CambioDe_KitUPDATE_KitManager() As Boolean
        Get
            Return _CambioDe_KitUPDATE_KitManager
        End Get
        Set(ByVal value As Boolean)
            _CambioDe_KitUPDATE_KitManager = value
        End Set
    End Property

    Private _Reactivacion_KitManager As Boolean
    Public Property Reactivacion_KitManager() As Boolean
        Get
            Return _Reactivacion_KitManager
        End Get
        Set(ByVal value As Boolean)
            _Reactivacion_KitManager = value
        End Set
    End Property


    ''' <summary>
    ''' Once the parameterized constructor below is declared, VB stops supplying an implicit
    ''' parameterless one, so removing this would break any code that creates instances without
    ''' arguments.
    ''' </summary>
    Public Sub New()
    End Sub


    ''' <summary>
    ''' For example, New(-2, a, b) leaves Uds at 0 and Items holding a then b, while New(5) leaves
    ''' Uds at 5 and Items empty.
    ''' </summary>
    Public Sub New(ByVal Uds As Integer, ByVal ParamArray Items As CarritoWebItem())
        If Uds >= 0 Then
            Me.Uds = Uds
        Else
            Me.Uds = 0
        End If
        ' Covers a caller passing Nothing explicitly for the ParamArray. Passing no items gives an
        ' empty array, and the loop then does nothing.
        If Items IsNot Nothing Then
            For Each itm As CarritoWebItem In Items
                ' Appends to the existing list, so items keep their argument order and duplicates
                ' stay.
                Me.Items.Add(itm)
            Next
        End If
    End Sub


End Class
