' Declares the sale screen as a Windows form that also implements the IEstadoRedListener interface
' of zClsPowerResume. InitializeComponent builds only the visible layout on a 1024 by 768 client
' area. The left panel holds the PLU grid above a six-column key bar. A 410-pixel right panel
' stacks the document total, the calculator and the ticket-line area. The remaining WithEvents and
' private fields hold the screen's controls, flags, colors and related forms, and Dispose releases
' the components container before the base form.
Imports System.ComponentModel
Imports CapaDatos
Imports CapaUtil
Imports CapaUtil.zClsPowerResume
Imports CapaRecursos

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class NetworkStateForm
    Inherits System.Windows.Forms.Form
    Implements CapaUtil.zClsPowerResume.IEstadoRedListener

    ''' <summary>
    ''' Docked Fill inside _leftPanel. Because _tpvButtonBar is added after it, the bar is docked
    ''' first and takes the bottom 200 pixels, leaving the PLUs 768 - 200 = 568 pixels of height.
    ''' </summary>
    Friend WithEvents _pluContainer As CapaUtil.zContenedorPLUs

    Friend WithEvents _calculator As CapaUtil.zCalculadora
    ''' <summary>
    ''' Columnas is set to 6, and the bar is docked Bottom at y 568 with a height of 200.
    ''' </summary>
    Friend WithEvents _tpvButtonBar As CapaUtil.zBotoneraTPV
    Friend WithEvents _secondPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents LblNombreCliente2 As System.Windows.Forms.Label
    Friend WithEvents _customerStatusLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Container for designer components; Dispose touches it only when it is not Nothing, so
    ''' leaving it unset is allowed.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    Friend WithEvents _comandaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _comandasDataSet As CapaDatos.DsComandas
    Friend WithEvents _ticketPanel As System.Windows.Forms.Panel
    Friend WithEvents _ticketLabel As System.Windows.Forms.Label
    Friend WithEvents _clockPanel As System.Windows.Forms.Panel

    Friend WithEvents _dateLabel As System.Windows.Forms.Label
    Friend WithEvents _lineTotalPanel As System.Windows.Forms.Panel
    Friend WithEvents _lineTotalLabel As System.Windows.Forms.Label
    Friend WithEvents _infoLabels As CapaUtil.zLabelsInfoTPV
    Friend WithEvents _blinkingLabelA As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents _blinkingLabelB As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents _plusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _keyPanel As System.Windows.Forms.Panel
    Friend WithEvents _keyLabel As System.Windows.Forms.Label
    Friend WithEvents _keyF1 As CapaUtil.zLaTecla
    Friend WithEvents _keyF2 As CapaUtil.zLaTecla
    Friend WithEvents _keyF3 As CapaUtil.zLaTecla
    Friend WithEvents _keyF4 As CapaUtil.zLaTecla
    Friend WithEvents _functionKeyPanel As System.Windows.Forms.Panel
    Friend WithEvents _keyF5 As CapaUtil.zLaTecla
    Friend WithEvents _keyF6 As CapaUtil.zLaTecla
    Friend WithEvents _keyF7 As CapaUtil.zLaTecla
    Friend WithEvents _keyF8 As CapaUtil.zLaTecla
    Friend WithEvents _keyF9 As CapaUtil.zLaTecla
    Friend WithEvents _lineBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents _linePanel As System.Windows.Forms.Panel
    Friend WithEvents _lineLabel As System.Windows.Forms.Label
    Friend WithEvents _thirdPluContainer As CapaUtil.zContenedorPLUs
    Friend WithEvents _logoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _blinkingTotalLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents _formattedLabelA As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formattedLabelB As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formattedLabelC As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formattedLabelD As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _formattedLabelE As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _changePanel As System.Windows.Forms.Panel
    Friend WithEvents _formattedLabelF As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _changeLabel As System.Windows.Forms.Label
    Friend WithEvents _formattedLabelG As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _noticeBanner As CapaUtil.zAvisoTpv
    ''' <summary>
    ''' Added last to _rightPanel, so it is docked first and sits at the top from 0 to 196.
    ''' _calculator then takes 196 to 516 and _linePanel fills 516 to 768, matching the Location
    ''' values set in InitializeComponent.
    ''' </summary>
    Friend WithEvents _documentTotal As CapaUtil.zTotalDocumentoTpv
    Friend WithEvents _messageBar As CapaUtil.zMsgTpv
    Friend WithEvents _bottomPanel As System.Windows.Forms.Panel
    Friend WithEvents _blinkingStatusLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _keyEscape As CapaUtil.zLaTecla
    Friend WithEvents _printDialog As System.Windows.Forms.PrintDialog
    Friend WithEvents _secondLogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _blinkingAlertLabel As CapaUtil.TellaNoLabelParpadeo
    Friend WithEvents _alertLabel As System.Windows.Forms.Label
    Friend WithEvents _alertPanel As System.Windows.Forms.Panel
    Friend WithEvents _operatorLabel As System.Windows.Forms.Label
    Friend WithEvents _formattedOperatorLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents _leftPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Added to the form after _leftPanel, so it is docked first against the right edge at x 614
    ''' with width 410, and _leftPanel fills the remaining 614 pixels.
    ''' </summary>
    Friend WithEvents _rightPanel As System.Windows.Forms.Panel
    Friend WithEvents _keyDelete As CapaUtil.zLaTecla
    Friend WithEvents _shortcutFlowPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents _shortcutLabel As System.Windows.Forms.Label
    Friend WithEvents _versionLabel As Label

    ''' <summary>
    ''' ReadOnly, so this splash instance is fixed once construction ends, whereas _waitSplash can
    ''' be reassigned.
    ''' </summary>
    Private ReadOnly _splashScreen As SplashEspere
    Private _pluContent As ModTiposTpv.ContenidoPLUs
    Private _isLoaded, _isLocked, _isRedListActive As Boolean

    ''' <summary>
    ''' These four colors are ReadOnly, so they can only be assigned in a field initializer or
    ''' constructor of this class.
    ''' </summary>
    Private ReadOnly _colorNormal As Drawing.Color
    Private ReadOnly _colorAlert As Drawing.Color
    Private ReadOnly _colorWarning As Drawing.Color
    Private ReadOnly _colorBlink As Drawing.Color

    Private _isBlinkOn As Boolean
    Private _isPaymentPending, _isCashMode, _isCardMode, _isDirty As Boolean

    Private _powerResumeWatcher As zClsPowerResume
    Private _isOnline As Boolean
    Private _isProcessing As Boolean
    Private _fontScale As Single

    Private _tableOrderState As ContentPanelForm
    Private _paymentState As FormsBasicos.MenuDefinitionForm
    Private _receiptState As PackEditorForm
    ''' <summary>
    ''' Declared WithEvents, so any Handles clauses on it are unhooked from the old form and hooked
    ''' to the new one whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents _networkLockForm As FormBloqueoPorRed
    Private _colorRow As DsColoresTpv.ColoresTpvRow
    Private _selectedOperator As String
    Private _waitSplash As SplashEspere
    Private _orderLineFactory As PlanningForm
    Private _productSearchState As TreatmentEditorForm
    Private _isRedListOn As Boolean
    Private _selectedLineIndex As Integer

    ''' <summary>
    ''' The sale's layout: on the left the PLUs over the TPV key bar, on the right the document's total
    ''' (handed over and change), the calculator and the ticket's lines.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._leftPanel = New System.Windows.Forms.Panel()
        Me._pluContainer = New CapaUtil.zContenedorPLUs()
        Me._tpvButtonBar = New CapaUtil.zBotoneraTPV()
        Me._rightPanel = New System.Windows.Forms.Panel()
        Me._linePanel = New System.Windows.Forms.Panel()
        Me._lineLabel = New System.Windows.Forms.Label()
        Me._calculator = New CapaUtil.zCalculadora()
        Me._documentTotal = New CapaUtil.zTotalDocumentoTpv()
        Me._leftPanel.SuspendLayout()
        Me._rightPanel.SuspendLayout()
        Me._linePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        '_pluContainer
        '
        Me._pluContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me._pluContainer.Size = New System.Drawing.Size(614, 568)
        Me._pluContainer.Name = "_pluContainer"
        '
        '_tpvButtonBar
        '
        Me._tpvButtonBar.Columnas = 6
        Me._tpvButtonBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me._tpvButtonBar.Location = New System.Drawing.Point(0, 568)
        Me._tpvButtonBar.Size = New System.Drawing.Size(614, 200)
        Me._tpvButtonBar.Name = "_tpvButtonBar"
        '
        '_leftPanel
        '
        Me._leftPanel.Controls.Add(Me._pluContainer)
        Me._leftPanel.Controls.Add(Me._tpvButtonBar)
        Me._leftPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me._leftPanel.Size = New System.Drawing.Size(614, 768)
        Me._leftPanel.Name = "_leftPanel"
        '
        '_lineLabel
        '
        Me._lineLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me._lineLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me._lineLabel.Name = "_lineLabel"
        Me._lineLabel.Size = New System.Drawing.Size(410, 252)
        '
        '_linePanel
        '
        Me._linePanel.BackColor = System.Drawing.Color.White
        Me._linePanel.Controls.Add(Me._lineLabel)
        Me._linePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me._linePanel.Location = New System.Drawing.Point(0, 516)
        Me._linePanel.Name = "_linePanel"
        Me._linePanel.Size = New System.Drawing.Size(410, 252)
        '
        '_calculator
        '
        Me._calculator.Dock = System.Windows.Forms.DockStyle.Top
        Me._calculator.Location = New System.Drawing.Point(0, 196)
        Me._calculator.Size = New System.Drawing.Size(410, 320)
        Me._calculator.Name = "_calculator"
        '
        '_documentTotal
        '
        Me._documentTotal.Dock = System.Windows.Forms.DockStyle.Top
        Me._documentTotal.Size = New System.Drawing.Size(410, 196)
        Me._documentTotal.Total = 0D
        Me._documentTotal.Entregado = 0D
        Me._documentTotal.Cambio = 0D
        Me._documentTotal.Name = "_documentTotal"
        '
        '_rightPanel
        '
        Me._rightPanel.Controls.Add(Me._linePanel)
        Me._rightPanel.Controls.Add(Me._calculator)
        Me._rightPanel.Controls.Add(Me._documentTotal)
        Me._rightPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me._rightPanel.Location = New System.Drawing.Point(614, 0)
        Me._rightPanel.Name = "_rightPanel"
        Me._rightPanel.Size = New System.Drawing.Size(410, 768)
        '
        'NetworkStateForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me._leftPanel)
        Me.Controls.Add(Me._rightPanel)
        Me.Name = "NetworkStateForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TPV"
        Me._leftPanel.ResumeLayout(False)
        Me._rightPanel.ResumeLayout(False)
        Me._linePanel.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The disposing check means the container is released only on an explicit Dispose, not
            ' during finalization.
            If disposing AndAlso _components IsNot Nothing Then _components.Dispose()
        Finally
            ' Placed in Finally so the base form still disposes its own resources even if
            ' disposing _components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
