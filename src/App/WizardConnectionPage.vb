Imports CapaDatos
Imports CapaDatos_Gestion
Imports CapaUtil
Imports FormsBasicos
Imports Newtonsoft.Json

''' <summary>
''' Wizard page whose controls come from the designer part; interval boxes take at most three typed
''' characters (up to 999 minutes) and start at 0, port at 9022.
''' </summary>
Public Class WizardConnectionPage
    Implements IControlHost
    ''' <summary>
    ''' Indica el texto del titulo del formulario
    ''' </summary>
    Private textoTitulo As String
    ''' <summary>
    ''' Objeto de comunicación de errores
    ''' </summary>
    Private logErrores As ILog
    ''' <summary>
    ''' Proceso</summary>
    Private proceso As String
    ''' <summary>
    ''' SubProceso</summary>
    Private subProceso As String
    ''' <summary>
    ''' General o Restaurante</summary>
    Private idGrupoEmpresa As Integer
    ''' <summary>
    '''Ruta de la carpeta donde se guardan los Ficheros AppSettings de las CentralConfig(si el consentrador de segurida no esta en la misma maquina que la Central cliente) </summary>
    Private RutaCarpetaTemp As String

    Public ReadOnly Property PageView As System.Windows.Forms.Control Implements IControlHost.HostControl
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property CanAdvance As Boolean Implements IControlHost.IsEnabled
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property CanGoBack As Boolean Implements IControlHost.IsVisible
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property Title As String Implements IControlHost.DisplayName
        Get
            Return textoTitulo
        End Get
    End Property

    Public ReadOnly Property Subtitle As String Implements IControlHost.Caption
        Get
            Return String.Empty
        End Get
    End Property

    Public ReadOnly Property NextButtonText As String Implements IControlHost.StatusText
        Get
            Return Nothing
        End Get
    End Property

    Private Sub PosicionarControles() Implements IControlHost.Initialize, IControlHost.Refresh, IControlHost.Reset
    End Sub

End Class
