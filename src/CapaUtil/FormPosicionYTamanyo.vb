' Lets the user read and type the position and size of a PanelResize, scaled from its zBordes
' rectangle, and applies typed values back to the panel. Setting PanelDeFormPropiedades fills the
' four text boxes by multiplying by 0.25392985 and flooring. The panel's PanelMoviendo and
' PanelCambioTamanyo events keep the boxes current while it is dragged, using the same ratio
' 210/827. ButtonCambiar reverses the scale and accepts the result only if Limites contains it, so
' Limites should be set before changes are applied.
Imports Traducs

Public Class FormPosicionYTamanyo


#Region "Propiedades y Variables"
    Private WithEvents PanelR As PanelResize = Nothing
    ''' <summary>
    ''' Area the new rectangle must lie wholly inside; until Limites is set it is the empty
    ''' rectangle at (0,0), so any non-empty rectangle is rejected.
    ''' </summary>
    Private RectanguloLimites As Rectangle

#End Region

#Region "Constructor"
    Public Sub New()
        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada InitializeComponent().
        TraducirFormulario()
    End Sub


#End Region

#Region "Eventos"

    Private Sub Form_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Alt And e.KeyCode = Keys.F4 Then e.Handled = True

    End Sub

#End Region

#Region "Metodos"

    Public Property Limites As System.Drawing.Rectangle
        Get
            Return RectanguloLimites
        End Get
        Set(ByVal value As System.Drawing.Rectangle)
            RectanguloLimites = value
        End Set
    End Property

    Public Property PanelDeFormPropiedades As PanelResize
        Get
            Return PanelR
        End Get
        Set(ByVal value As PanelResize)
            Dim k As Single

            PanelR = value
            ' A null panel disables the apply button and blanks the boxes; the click handler still
            ' checks for null as a second guard.
            ButtonCambiar.Enabled = Not (PanelR Is Nothing)
            If PanelR Is Nothing Then
                TextBoxAltura.Text = ""
                TextBoxAnchura.Text = ""
                TextBoxX.Text = ""
                TextBoxY.Text = ""
                Exit Property
            End If

            ' Equals 210/827, the ratio the move and resize handlers use, so every path shows the
            ' same numbers.
            k = 0.25392985

            TextBoxAltura.Text = Math.Floor(PanelR.zBordes.Height * k).ToString
            TextBoxAnchura.Text = Math.Floor(PanelR.zBordes.Width * k).ToString
            TextBoxX.Text = Math.Floor(PanelR.zBordes.Location.X * k).ToString
            TextBoxY.Text = Math.Floor(PanelR.zBordes.Location.Y * k).ToString

        End Set
    End Property

    Private Sub ButtonAceptar_Click(sender As Object, e As EventArgs) Handles ButtonCambiar.Click
        Dim factor As Single
        Dim RectanguloNuevo As Rectangle
        Dim PosicionX As Integer
        Dim PosicionY As Integer
        Dim ANCHURA As Integer
        Dim Altura As Integer

        If PanelR Is Nothing Then
            Exit Sub
        End If

        ' X and Y may be negative; only width and height are checked for sign, and the bounds test
        ' below rejects positions outside Limites.
        If Not Integer.TryParse(TextBoxX.Text, PosicionX) Then
            zInterCU.MessageBoxOk(Traduc(11272), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If
        If Not Integer.TryParse(TextBoxY.Text, PosicionY) Then
            zInterCU.MessageBoxOk(Traduc(11272), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        If Not Integer.TryParse(TextBoxAnchura.Text, ANCHURA) OrElse ANCHURA < 0 Then
            zInterCU.MessageBoxOk(Traduc(11273), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If


        If Not Integer.TryParse(TextBoxAltura.Text, Altura) OrElse Altura < 0 Then
            zInterCU.MessageBoxOk(Traduc(11274), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If

        ' Inverse of 0.25392985. Ceiling rounds up: a typed width of 100 gives 393.80953, stored
        ' as 394, and 394 scaled back gives 100.048, floored to 100, so the typed value survives
        ' the round trip.
        factor = 3.9380953

        Try
            RectanguloNuevo = New Rectangle(CInt(Math.Ceiling(PosicionX * factor)), CInt(Math.Ceiling(PosicionY * factor)), CInt(Math.Ceiling(ANCHURA * factor)), CInt(Math.Ceiling(Altura * factor)))
        Catch ex As OverflowException
            zInterCU.MessageBoxOk(Traduc(11276), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End Try
        If Not RectanguloLimites.Contains(RectanguloNuevo) Then
            zInterCU.MessageBoxOk(Traduc(11276), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End If
        PanelR.zBordes = RectanguloNuevo
        ' Only height and width are rewritten from the stored rectangle; X and Y keep the text the
        ' user typed.
        factor = 0.25392985
        TextBoxAltura.Text = Math.Floor(PanelR.zBordes.Height * factor).ToString
        TextBoxAnchura.Text = Math.Floor(PanelR.zBordes.Width * factor).ToString
        PanelR.Refresh()

    End Sub
    Private Sub ButtonSalir_Click(sender As Object, e As EventArgs)
        Close()
    End Sub

#End Region

    Private Sub PanelR_PanelMoviendo(punto As Point, Incremento As Size) Handles PanelR.PanelMoviendo
        ' The division yields a Double, so Floor rounds down, including for negative coordinates;
        ' X = 100 gives 21000/827 = 25.39, shown as 25.
        TextBoxX.Text = Math.Floor((punto.X * 210) / 827).ToString
        TextBoxY.Text = Math.Floor((punto.Y * 210) / 827).ToString

    End Sub


    Private Sub PanelR_PanelCambioTamanyo(tamanyo As Size) Handles PanelR.PanelCambioTamanyo
        TextBoxAltura.Text = Math.Floor((tamanyo.Height * 210) / 827).ToString
        TextBoxAnchura.Text = Math.Floor((tamanyo.Width * 210) / 827).ToString


    End Sub

    ''' <summary>
    ''' Overridable so a derived form can set its own captions; the constructor calls it after
    ''' InitializeComponent, when the labels and button exist.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        Label6.Text = Traduc(11357)
        Label5.Text = Traduc(10830)
        ButtonCambiar.Text = Traduc(11266)
        Me.Text = Traduc(11267)
    End Sub


End Class
