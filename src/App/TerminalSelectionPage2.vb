''' <summary>
''' Serves as a terminal-selection page for an IControlHost. The page itself is the host control,
''' and it always reports itself enabled and visible. Its display name and caption come from the
''' trimmed terminal code and description boxes, and its status text comes from the Codigo cell of
''' the grid's active row.
''' </summary>
Public Class TerminalSelectionPage2
    Implements IControlHost

    Private CodDescTerminalesDataTable As CapaUtil.DsDisenyoCondiciones.CodDescDataTable
    Private CodDescImpresorasDataTable As CapaUtil.DsDisenyoCondiciones.CodDescDataTable
    Private CodDescDisenyosDataTable As CapaUtil.DsDisenyoCondiciones.CodDescDataTable
    Private NecesitaCambiarAReglon As Boolean
    Private TerminalAnterior As String
    Private LineaSelecionadaAnterior As String

    Public ReadOnly Property PageView() As System.Windows.Forms.Control Implements IControlHost.HostControl
        Get
            ' The host shows this very control, so no wrapper control is created.
            Return Me
        End Get
    End Property

    Public ReadOnly Property IsCompleted() As Boolean Implements IControlHost.IsEnabled
        Get
            ' Fixed at True, so the host can never see this page as disabled.
            Return True
        End Get
    End Property

    Public ReadOnly Property IsValid() As Boolean Implements IControlHost.IsVisible
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' As on the first terminal page: the code and description typed for the terminal, and the
    ''' code of the terminal picked in the grid ("" when none).
    ''' </summary>
    Public ReadOnly Property PageTitle() As String Implements IControlHost.DisplayName
        Get
            ' Trim drops only outer spaces: "  T01 " gives "T01".
            Return TerminalCodeTextBox.Text.Trim
        End Get
    End Property

    Public ReadOnly Property TerminalDescription() As String Implements IControlHost.Caption
        Get
            Return TerminalDescTextBox.Text.Trim
        End Get
    End Property

    Public ReadOnly Property HelpText() As String Implements IControlHost.StatusText
        Get
            ' The cell's Object value is converted implicitly to String and, unlike the two text
            ' properties, is not trimmed.
            If TerminalsGrid.ActiveRow IsNot Nothing Then Return TerminalsGrid.ActiveRow.Cells("Codigo").Value
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' One empty handler serves Initialize, Refresh and Reset, so all three calls do nothing here.
    ''' </summary>
    Public Sub PosicionarControles() Implements IControlHost.Initialize, IControlHost.Refresh, IControlHost.Reset
    End Sub

End Class
