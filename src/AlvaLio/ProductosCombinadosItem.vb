' Holds one combined-product contract row: distributor, dates, status flags, shipping fields,
' free-text registration data, and two child lists, one of hardware lines and one of returned
' (RMA) articles. The class is marked Serializable, so every backing field is serialized,
' including both lists. Their element types, ProductosCombinadosItemHardware and
' ProductosCombinadosItemArticulosRMAs, are themselves marked Serializable. The class has no
' logic, so nothing keeps its flags or lists consistent with one another.
Imports System
<Serializable()>
Public Class ProductosCombinadosItem

    Private _NumContrato As Long
    Public Property NumContrato() As Long
        Get
            Return _NumContrato
        End Get
        Set(ByVal value As Long)
            _NumContrato = value
        End Set
    End Property

    ''' <summary>
    ''' ContratoValidado and SePuedeValidar are separate Booleans that default to False. Setting one
    ''' never changes the other, so any rule linking them lives in the code that fills this object.
    ''' </summary>
    Private _ContratoValidado As Boolean
    Public Property ContratoValidado() As Boolean
        Get
            Return _ContratoValidado
        End Get
        Set(ByVal value As Boolean)
            _ContratoValidado = value
        End Set
    End Property

    Private _CodDistribuidor As Long
    Public Property CodDistribuidor() As Long
        Get
            Return _CodDistribuidor
        End Get
        Set(ByVal value As Long)
            _CodDistribuidor = value
        End Set
    End Property

    Private _NombreDistribuidor As String
    Public Property NombreDistribuidor() As String
        Get
            Return _NombreDistribuidor
        End Get
        Set(ByVal value As String)
            _NombreDistribuidor = value
        End Set
    End Property

    ''' <summary>
    ''' A DateTime left unset holds DateTime.MinValue, not Nothing, so readers must test for
    ''' MinValue to detect a missing date. The same applies to FechaEnvioContrato.
    ''' </summary>
    Private _FechaContrato As DateTime
    Public Property FechaContrato() As DateTime
        Get
            Return _FechaContrato
        End Get
        Set(ByVal value As DateTime)
            _FechaContrato = value
        End Set
    End Property

    ''' <summary>
    ''' These shipping fields repeat those of ProductoCombinadoInfoDatosEnvio under different names,
    ''' PersonaContacto and Provincia. Copying between the two classes must map the names by hand.
    ''' This class also has no address-composing method.
    ''' </summary>
    Private _PersonaContacto As String
    Public Property PersonaContacto() As String
        Get
            Return _PersonaContacto
        End Get
        Set(ByVal value As String)
            _PersonaContacto = value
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

    Private _Provincia As String
    Public Property Provincia() As String
        Get
            Return _Provincia
        End Get
        Set(ByVal value As String)
            _Provincia = value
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
    ''' ReferenciaMayorista is stored exactly as given. There is no trimming and no check for
    ''' Nothing.
    ''' </summary>
    Private _ReferenciaMayorista As String
    Public Property ReferenciaMayorista() As String
        Get
            Return _ReferenciaMayorista
        End Get
        Set(ByVal value As String)
            _ReferenciaMayorista = value
        End Set
    End Property

    Private _SePuedeValidar As Boolean
    Public Property SePuedeValidar() As Boolean
        Get
            Return _SePuedeValidar
        End Get
        Set(ByVal value As Boolean)
            _SePuedeValidar = value
        End Set
    End Property

    Private _FechaEnvioContrato As DateTime
    Public Property FechaEnvioContrato() As DateTime
        Get
            Return _FechaEnvioContrato
        End Get
        Set(ByVal value As DateTime)
            _FechaEnvioContrato = value
        End Set
    End Property

    ''' <summary>
    ''' ContratoAnulado and ContratoBloqueado are independent flags defaulting to False. Both may be
    ''' True at once, because nothing here prevents it.
    ''' </summary>
    Private _ContratoAnulado As Boolean
    Public Property ContratoAnulado() As Boolean
        Get
            Return _ContratoAnulado
        End Get
        Set(ByVal value As Boolean)
            _ContratoAnulado = value
        End Set
    End Property

    Private _ContratoBloqueado As Boolean
    Public Property ContratoBloqueado() As Boolean
        Get
            Return _ContratoBloqueado
        End Get
        Set(ByVal value As Boolean)
            _ContratoBloqueado = value
        End Set
    End Property

    ''' <summary>
    ''' The list starts empty for every instance, so a contract with no hardware serializes as an
    ''' empty list rather than Nothing, unless a caller assigns Nothing through the setter.
    ''' </summary>
    Private _ListaHardware As List(Of ProductosCombinadosItemHardware) = New List(Of ProductosCombinadosItemHardware)
    Public Property ListaHardware() As List(Of ProductosCombinadosItemHardware)
        Get
            Return _ListaHardware
        End Get
        Set(ByVal value As List(Of ProductosCombinadosItemHardware))
            _ListaHardware = value
        End Set
    End Property


    ''' <summary>
    ''' ContratoConRMAs is a stored flag, not derived from this list. It can be True while the list
    ''' is empty, or the reverse.
    ''' </summary>
    Private _ListaArticulosRMAs As List(Of ProductosCombinadosItemArticulosRMAs) = New List(Of ProductosCombinadosItemArticulosRMAs)
    Public Property ListaArticulosRMAs() As List(Of ProductosCombinadosItemArticulosRMAs)
        Get
            Return _ListaArticulosRMAs
        End Get
        Set(ByVal value As List(Of ProductosCombinadosItemArticulosRMAs))
            _ListaArticulosRMAs = value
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

    ''' <summary>
    ''' NumeroRegistroEntero is a String despite its name. It is never parsed, so any text,
    ''' including leading zeros, is kept as given.
    ''' </summary>
    Private _NumeroRegistroEntero As String
    Public Property NumeroRegistroEntero() As String
        Get
            Return _NumeroRegistroEntero
        End Get
        Set(ByVal value As String)
            _NumeroRegistroEntero = value
        End Set
    End Property

    Private _Aplicacion As String
    Public Property Aplicacion() As String
        Get
            Return _Aplicacion
        End Get
        Set(ByVal value As String)
            _Aplicacion = value
        End Set
    End Property
    Private _TipoRed As String
    Public Property TipoRed() As String
        Get
            Return _TipoRed
        End Get
        Set(ByVal value As String)
            _TipoRed = value
        End Set
    End Property
    ''' <summary>
    ''' Modules are five fixed string slots rather than a list. Supporting a sixth means adding a
    ''' property, and any mapping code must then be updated too.
    ''' </summary>
    Private _Modulo1 As String
    Public Property Modulo1() As String
        Get
            Return _Modulo1
        End Get
        Set(ByVal value As String)
            _Modulo1 = value
        End Set
    End Property
    Private _Modulo2 As String
    Public Property Modulo2() As String
        Get
            Return _Modulo2
        End Get
        Set(ByVal value As String)
            _Modulo2 = value
        End Set
    End Property
    Private _Modulo3 As String
    Public Property Modulo3() As String
        Get
            Return _Modulo3
        End Get
        Set(ByVal value As String)
            _Modulo3 = value
        End Set
    End Property
    Private _Modulo4 As String
    Public Property Modulo4() As String
        Get
            Return _Modulo4
        End Get
        Set(ByVal value As String)
            _Modulo4 = value
        End Set
    End Property
    Private _Modulo5 As String
    Public Property Modulo5() As String
        Get
            Return _Modulo5
        End Get
        Set(ByVal value As String)
            _Modulo5 = value
        End Set
    End Property

    Private _ContratoConRMAs As Boolean
    Public Property ContratoConRMAs() As Boolean
        Get
            Return _ContratoConRMAs
        End Get
        Set(ByVal value As Boolean)
            _ContratoConRMAs = value
        End Set
    End Property

End Class
