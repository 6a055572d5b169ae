''' <summary>
''' Serves a printer-setup wizard page to its host through IControlHost, where each interface member
''' is answered by a page property: the page itself as the hosted control, True for advancing, back
''' navigation held off while mProgramando is set, and the title and caption taken from
''' mTituloPagina and TitleLabel.
''' </summary>
Public Class PrinterWizardPage
    Implements IControlHost

    Private mObjetoPadre As OffsetCalculator

    ''' <summary>
    ''' While True, CanGoBack reports False to the host through IsVisible.
    ''' </summary>
    Private mProgramando As Boolean
    Private mTituloPagina As String

    Public ReadOnly Property PageView As System.Windows.Forms.Control Implements IControlHost.HostControl
        Get
            Return Me
        End Get
    End Property

    ''' <summary>
    ''' The printers are optional: the page never keeps the wizard from moving on.
    ''' </summary>
    Public ReadOnly Property CanAdvance As Boolean Implements IControlHost.IsEnabled
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' No going back while the printers are being programmed.
    ''' </summary>
    Public ReadOnly Property CanGoBack As Boolean Implements IControlHost.IsVisible
        Get
            Return Not mProgramando
        End Get
    End Property

    Public ReadOnly Property Title As String Implements IControlHost.DisplayName
        Get
            Return mTituloPagina
        End Get
    End Property

    Public ReadOnly Property Subtitle As String Implements IControlHost.Caption
        Get
            Return TitleLabel.Text
        End Get
    End Property

    Public ReadOnly Property NextButtonText As String Implements IControlHost.StatusText
        Get
            ' Giving Nothing for StatusText means the page supplies no next-button text of its
            ' own.
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' One empty handler answers Initialize, Refresh and Reset, so none of the three changes the
    ''' page's layout or state.
    ''' </summary>
    Private Sub PosicionarControles() Implements IControlHost.Initialize, IControlHost.Refresh, IControlHost.Reset
    End Sub
End Class
