' A page that shows reference terminals in a grid and reports the typed code, the description and
' the selected row's code to its host through IControlHost. The constructor binds the grid and
' styles the controls. The Load handler then fills in the localized labels and the creation-type
' options when the form is first shown.
Imports CapaUtil

Public Class TerminalSelectionPage
    Implements IControlHost

    ''' <summary>
    ''' Holds the shared DisenyoCondiciones reference terminals, or an empty table when there are
    ''' none, so the grid always has a table to bind to.
    ''' </summary>
    Private TerminalesDeReferencia As DsDisenyoCondiciones.CodDescDataTable
    Private TodosLosTerminales As DsDisenyoCondiciones.CodDescDataTable
    Private PermiteNuevoTerminal As Boolean

    Private NombreTerminal As String
    Private DescTerminal As String

    ''' <summary>
    ''' The host displays this control itself.
    ''' </summary>
    Public ReadOnly Property HostControl3() As System.Windows.Forms.Control Implements IControlHost.HostControl
        Get
            Return Me
        End Get
    End Property

    ''' <summary>
    ''' The host's enabled flag is True for this page whatever has been entered.
    ''' </summary>
    Public ReadOnly Property IsCompleted() As Boolean Implements IControlHost.IsEnabled
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property IsValid() As Boolean Implements IControlHost.IsVisible
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Trimmed, so spaces typed around the code in the box never reach the host's display name.
    ''' </summary>
    Public ReadOnly Property PageTitle() As String Implements IControlHost.DisplayName
        Get
            Return TerminalCodeTextBox.Text.Trim
        End Get
    End Property

    Public ReadOnly Property TerminalDescription() As String Implements IControlHost.Caption
        Get
            Return TerminalDescriptionTextBox.Text.Trim
        End Get
    End Property

    ''' <summary>
    ''' Gives the Codigo cell of the grid's active row. For example, a selected row with code "T1"
    ''' yields "T1", and with no active row the result is an empty string.
    ''' </summary>
    Public ReadOnly Property HelpText() As String Implements IControlHost.StatusText
        Get
            If ReferenceTerminalsGrid.ActiveRow IsNot Nothing Then
                Return ReferenceTerminalsGrid.ActiveRow.Cells("Codigo").Value
            Else
                Return ""
            End If
        End Get
    End Property

    ''' <summary>
    ''' Constructor de la clase
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        MyBase.New()

        InitializeComponent()

        ' Without the shared design data the grid binds to an empty table and shows no rows.
        If VariablesComunesUtilidades.DisenyoCondiciones Is Nothing Then
            TerminalesDeReferencia = New DsDisenyoCondiciones.CodDescDataTable
        Else
            TerminalesDeReferencia = VariablesComunesUtilidades.DisenyoCondiciones.TerminalesDeReferencia
        End If

        ReferenceTerminalsBindingSource.DataSource = TerminalesDeReferencia

        ' With no color scheme set, the controls are adapted to the terminal and the standard
        ' components. Otherwise only the colors are applied.
        If ColoresVisual Is Nothing Then
            ' Adaptar el formulario a las caracteristicas del terminal
            AdaptarControlesATerminal(Me)
            AdaptarComponentesEstandar(Me)
        Else
            AplicarColores(Me)
        End If

    End Sub

    ''' <summary>
    ''' Este método siempre se va a ejecutar al mostrar la ventana
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SeleccionTerminalWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The text is looked up by number in the global language, and the Spanish text is the
        ' fallback.
        TitleLabel.Text = TextosJG.IdiomaJG.DevuelveTextoGrid(298, _
                                                      VariablesGlobales.IdiomaGlobal, _
                                                      "Seleccione la configuración para el terminal")

        ' The five text numbers pair by position with five language flags, one flag per item.
        CreationTypeOption.AsignarItems(New Integer() {298, 1023, 302, 1024, 1783}, _
                                                  New Integer() {TextosJG.IdiomaTemporalmente, _
                                                                 TextosJG.IdiomaTemporalmente, _
                                                                 TextosJG.IdiomaTemporalmente, _
                                                                 TextosJG.IdiomaTemporalmente, _
                                                                 TextosJG.IdiomaTemporalmente}, _
                                                    VariablesGlobales.IdiomaGlobal)

        Label2.Text = "Terminales de referencia"
        ' Uses the same text number as the title, so both labels show the same text.
        TerminalLabel.Text = TextosJG.IdiomaJG.DevuelveTextoGrid(298, _
                                                      VariablesGlobales.IdiomaGlobal, _
                                                      "Seleccione la configuración para el terminal")
        Label1.Text = "Código"

    End Sub

    ''' <summary>
    ''' Asigna valores iniciales en los controles
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub PosicionarControles() Implements IControlHost.Initialize, IControlHost.Refresh, IControlHost.Reset


    End Sub

End Class
