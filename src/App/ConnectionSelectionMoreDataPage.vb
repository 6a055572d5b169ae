' Exposes this page to its host through IControlHost, mapping each interface member onto the
' control itself, a constant or a private field, with visibility tied to the automatic-connection
' flag and the display texts taken from the stored user and password strings.
Imports CapaDatos
Imports CapaUtil

Public Class ConnectionSelectionMoreDataPage
    Implements IControlHost

    Private DisenyosDataTable As CapaUtil.DsDisenyoCondiciones.CodDescDataTable
    Private ImpresorasDataTable As CapaUtil.DsDisenyoCondiciones.CodDescDataTable

    ''' <summary>
    ''' Read only by IsVisible: while False the page reports itself visible, and once True it
    ''' reports itself hidden.
    ''' </summary>
    Private ConexionAutomaticaCompleta As Boolean
    Private UsuarioConexionAutomatica As String
    Private PasswordConexionAutomatica As String

#Region " Implementar Interface "


    ReadOnly Property PageView As System.Windows.Forms.Control Implements IControlHost.HostControl
        Get
            Return Me
        End Get
    End Property

    ''' <summary>
    ''' Maps to IsEnabled and is fixed at True, so this page never blocks moving on.
    ''' </summary>
    ReadOnly Property CanAdvance As Boolean Implements IControlHost.IsEnabled
        Get
            Return True
        End Get
    End Property

    ReadOnly Property CanGoBack As Boolean Implements IControlHost.IsVisible
        Get
            Return Not ConexionAutomaticaCompleta
        End Get
    End Property

    ''' <summary>
    ''' Maps to DisplayName, so the host receives the automatic-connection user string as the page's
    ''' display name.
    ''' </summary>
    ReadOnly Property Title As String Implements IControlHost.DisplayName
        Get
            Return UsuarioConexionAutomatica
        End Get
    End Property

    ''' <summary>
    ''' Maps to Caption, so whatever caption the host shows is the stored automatic-connection
    ''' password string.
    ''' </summary>
    ReadOnly Property Subtitle As String Implements IControlHost.Caption
        Get
            Return PasswordConexionAutomatica
        End Get
    End Property

    ReadOnly Property NextButtonText As String Implements IControlHost.StatusText
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' The page sets nothing up on entering, refreshing or resetting, as the terminal selection page.
    ''' </summary>
    Private Sub PosicionarControles() Implements IControlHost.Initialize, IControlHost.Refresh, IControlHost.Reset
    End Sub
#End Region
End Class
