' Part of a form that switches between a manual editing layout and an automatic
' selection-and-reorder layout, and edits the look of a template preview. ObtenerPlantilla copies
' the appearance of the marked PLU into the preview. It also remembers that PLU's background and
' text colors in two fields that feed the color buttons. The two color-change methods share one
' color dialog and update the preview and its button together.
Imports CapaUtil
Imports CapaDatos
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class GraphicArticleProfileForm
    Inherits FormBaseVisual

#Region "Enumerados Paginas"

    ''' <summary>
    ''' The value held in mTipoPagina decides which panels MostrarPaginaSeleccionada shows.
    ''' </summary>
    Public Enum PositionMode
        Manual = 0
        Automatic = 1
    End Enum

    Public Enum ReorderMode
        Swap = 0
        Move = 1
    End Enum


#End Region


#Region "Declaraciones de datos"

    ''' <summary>
    ''' Holds the colors last copied from a marked PLU; they are kept when no PLU is marked, so the
    ''' buttons go on showing them.
    ''' </summary>
    Private mColorFondoActual As Color
    Private mColorLetraActual As Color
    Private mBorrandoEsperado As Boolean
    Private mPerfilSeleccionado As String
    Private mDtArticulos As DsArticulos.ArticulosDataTable

    Private mDtDepartamentosAsociadosAlPerfil As DsPerfilesTpv.Tpv_DepartamentosAsociadosPerfilDataTable

    Private mValoresIniciales_CarcularFilaColumnas As Boolean
    Private mEstableciendoValoresIniciales_CarcularFilaColumnas As Boolean
    Private mEstableciendoValores As Boolean
    Private mMoviendoAplanes As Boolean
    Private mCargandoPerfil As Boolean
    Private mPerfilModificado As Boolean
    Private mTipoRedistribucion As ReorderMode
    Private mTipoPagina As PositionMode

    Private Property PerfilCargado As Boolean
    Private Property CambiosSinGuardar As Boolean
#End Region

#Region "SubProgramas"

    Private Sub MostrarPaginaSeleccionada()

        ' Manual shows the edit and option panels and hides selection and reorder; Automatic shows
        ' the reverse set.
        If mTipoPagina = PositionMode.Manual Then
            ItemEditPanel.Visible = True
            ItemOptionsPanel.Visible = True
            SelectionPanel.Visible = False
            ReorderGroupBox.Visible = False
        Else
            ItemEditPanel.Visible = False
            ItemOptionsPanel.Visible = False
            SelectionPanel.Visible = True
            ReorderGroupBox.Visible = True
        End If
    End Sub

    Private Sub ObtenerPlantilla()

        ' A PLUMarcado of -1 or less means nothing is marked, so the preview and the stored colors
        ' stay as they were.
        If InsertionPluContainer.PLUMarcado > -1 Then
            TemplatePreview.Codigo = InsertionPluContainer.PLUSeleccActivo.Codigo
            TemplatePreview.TextoLinea1 = InsertionPluContainer.PLUSeleccActivo.TextoLinea1
            TemplatePreview.TextoLinea2 = InsertionPluContainer.PLUSeleccActivo.TextoLinea2
            TemplatePreview.TextoLinea3 = InsertionPluContainer.PLUSeleccActivo.TextoLinea3
            TemplatePreview.ColorFondo = InsertionPluContainer.PLUSeleccActivo.ColorFondo
            TemplatePreview.ColorBorde = InsertionPluContainer.PLUSeleccActivo.ColorBorde
            TemplatePreview.ColorLetra = InsertionPluContainer.PLUSeleccActivo.ColorLetra
            TemplatePreview.Foto = InsertionPluContainer.PLUSeleccActivo.Foto
            TemplatePreview.ColorDegradado = InsertionPluContainer.PLUSeleccActivo.ColorDegradado
            mColorFondoActual = TemplatePreview.ColorFondo
            mColorLetraActual = TemplatePreview.ColorLetra
        End If


        ' This runs even with no marked PLU, so both buttons return to the stored colors.
        BackgroundColorButton.BackColor = mColorFondoActual
        TextColorButton.BackColor = mColorLetraActual

    End Sub

    Private Sub CambiarColorFondo()
        BackgroundColorButton.Focus()
        ' The stored background color is not updated here, so a later ObtenerPlantilla with no
        ' marked PLU resets the button to the stored color.
        Dim nuevoColor As Color = SeleccionarColor(TemplatePreview.ColorFondo)
        TemplatePreview.ColorFondo = nuevoColor
        BackgroundColorButton.BackColor = nuevoColor
    End Sub

    Private Sub CambiarColorLetra()
        TextColorButton.Focus()
        Dim nuevoColor As Color = SeleccionarColor(TemplatePreview.ColorLetra)
        TemplatePreview.ColorLetra = nuevoColor
        TextColorButton.BackColor = nuevoColor
    End Sub

    Private Sub SeleccionPerfil(tipo As Boolean)
    End Sub

    Private Function SeleccionarColor(colorInicial As Color) As Color
        ColorDialog.Color = colorInicial

        If ColorDialog.ShowDialog = DialogResult.OK Then
            ' Cancelling returns the starting color, so callers can assign the result whatever the
            ' dialog outcome.
            SeleccionarColor = ColorDialog.Color
        Else
            SeleccionarColor = colorInicial
        End If

    End Function

#End Region

End Class
