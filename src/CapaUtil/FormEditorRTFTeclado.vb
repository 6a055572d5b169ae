''' <summary>
''' Shows a rich-text document in an editor form, where the user can change font, colour, alignment
''' and bold/italic/underline, then save it back to the same path, delete the file, or print it.
''' MostrarDocumento must be called first, because it stores the path that save, delete and print
''' rely on and then opens the form. The read-only entry point disables the editing controls and
''' delegates to it. A single dirty flag is raised by edits and cleared on load, save and delete,
''' and the exit handler reads it to decide whether to ask before closing.
''' </summary>
Public Class FormEditorRTFTeclado
    Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' Document path, set only by MostrarDocumento; save, delete and print all use it.
    ''' </summary>
    Private xnombre_fichero As String
    ''' <summary>
    ''' Raised by TextChanged and by the formatting handlers, cleared after load, save and delete;
    ''' btnSalir_Click asks for confirmation only while it is True.
    ''' </summary>
    Private xHayCambios As Boolean
    ''' <summary>
    ''' Text that ResetEstado puts back on mouse leave; PonerEstado empties it unless told to keep
    ''' the previous label text.
    ''' </summary>
    Private xStatusOld As String = ""

    ''' <summary>
    ''' The title set here by TraducirFormulario is later replaced by the Titulo argument of
    ''' MostrarDocumento.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Traducir formulario
        TraducirFormulario()

    End Sub


    Public Sub MostrarDocumento(ByVal NombreFichero As String,
                                ByVal Titulo As String)

        Me.Text = Titulo

        xnombre_fichero = NombreFichero
        RTF.SelectionFont = New Font("Arial", 12, FontStyle.Regular)
        RTF.Clear()

        ' A missing file raises no error: the box stays empty, and saving will create the file at
        ' this path.
        If My.Computer.FileSystem.FileExists(NombreFichero) Then
            Try
                ' LoadFile with only a path expects RTF, so a plain-text or damaged file throws;
                ' the catch shows the path and the exception text, and the form still opens with
                ' an empty editor.
                RTF.LoadFile(NombreFichero)
            Catch ex As Exception

                zInterCU.MessageBoxRENVEREL(String.Format(Traducs.Traducs.Traduc(7439), NombreFichero) + Chr(13) + Chr(10) +
                                       ex.Message,
                                       zClsTraducConfig.KdiAtencion,
                                       MessageBoxButtons.OK,
                                       MessageBoxIcon.Error,
                                       MessageBoxDefaultButton.Button1,
                                       zMsgBox.EstiloBasico.Medio, 0, False)
            End Try
        End If

        ' Reset after loading because both Clear and LoadFile fire TextChanged, which would
        ' otherwise mark an untouched document as changed and trigger the exit prompt.
        xHayCambios = False

        zInterCU.MostrarFormulario(Me, Nothing)

    End Sub

    ''' <summary>
    ''' Disables every formatting, save and delete button plus the text box before loading, leaving
    ''' only print and exit usable; the dirty flag stays False because MostrarDocumento clears it
    ''' after loading.
    ''' </summary>
    Public Sub MostrarDocumentoSoloLectura(ByVal NombreFichero As String,
                                           ByVal Titulo As String)
        btn_grabar.Enabled = False
        btn_borrar.Enabled = False
        btn_font.Enabled = False
        btn_color.Enabled = False
        btn_ji.Enabled = False
        btn_jc.Enabled = False
        btn_jd.Enabled = False
        btn_negrita.Enabled = False
        btn_italica.Enabled = False
        btn_subrayado.Enabled = False

        RTF.Enabled = False

        MostrarDocumento(NombreFichero, Titulo)
    End Sub

    ''' <summary>
    ''' Fires for any content change, including programmatic loads and clears, which is why those
    ''' callers reset the flag afterwards.
    ''' </summary>
    Private Sub RTF_TextChanged(sender As System.Object, e As System.EventArgs) Handles RTF.TextChanged
        xHayCambios = True
    End Sub


    Private Sub btn_font_Click(sender As System.Object, e As System.EventArgs) Handles btn_font.Click

        If DL_fuente.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' With nothing selected, the new font applies only to text typed next at the caret, so
            ' the document counts as changed only when selected text was reformatted.
            If Not DL_fuente.Font.Equals(RTF.SelectionFont) Then
                RTF.SelectionFont = DL_fuente.Font
                If RTF.SelectionLength > 0 Then
                    xHayCambios = True
                End If
                RTF.Focus()
            End If
        End If

    End Sub

    Private Sub btn_color_ColorChanged(sender As System.Object, e As System.EventArgs) Handles btn_color.Click
        ' Preloads the dialog with the current colour, so accepting it unchanged fails the Equals
        ' test below and changes nothing.
        DL_Color.Color = RTF.SelectionColor

        If DL_Color.ShowDialog = Windows.Forms.DialogResult.OK And Not DL_Color.Color.Equals(RTF.SelectionColor) Then
            RTF.SelectionColor = DL_Color.Color
            If RTF.SelectionLength > 0 Then
                xHayCambios = True
            End If
            RTF.Focus()
        End If
    End Sub

    Private Sub btn_jd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_jd.Click

        ' Alignment applies to the whole paragraph around the caret even with no selection, so,
        ' unlike the font handlers, the flag is raised without checking SelectionLength.
        If Not RTF.SelectionAlignment = HorizontalAlignment.Right Then
            RTF.SelectionAlignment = HorizontalAlignment.Right
            xHayCambios = True
            RTF.Focus()
        End If

    End Sub

    Private Sub btn_jc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_jc.Click

        If Not RTF.SelectionAlignment = HorizontalAlignment.Center Then
            RTF.SelectionAlignment = HorizontalAlignment.Center
            xHayCambios = True
            RTF.Focus()
        End If

    End Sub

    Private Sub btn_ji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ji.Click

        If Not RTF.SelectionAlignment = HorizontalAlignment.Left Then
            RTF.SelectionAlignment = HorizontalAlignment.Left
            xHayCambios = True
            RTF.Focus()
        End If

    End Sub

    Private Sub btn_subrayado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_subrayado.Click

        With RTF
            Dim Style As FontStyle

            ' SelectionFont is Nothing when the selection mixes several fonts; the button then
            ' does nothing.
            If Not .SelectionFont Is Nothing Then

                With .SelectionFont
                    If .Underline = True Then
                        ' Subtracting or adding the flag works as a bit toggle because each branch
                        ' runs only when the bit is in the matching state; e.g. Bold+Underline is
                        ' 1+4=5, and removing Underline (4) leaves 1, Bold.
                        Style = .Style - FontStyle.Underline
                    Else
                        Style = .Style + FontStyle.Underline
                    End If
                    ' Font objects cannot be modified, so a new one is built with the same family
                    ' and size and only the style changed.
                    RTF.SelectionFont = New Font(.FontFamily, .Size, Style)
                End With

                If RTF.SelectionLength > 0 Then
                    xHayCambios = True
                End If
                RTF.Focus()
            End If

        End With

    End Sub

    Private Sub btn_italica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_italica.Click

        With RTF
            Dim Style As FontStyle

            If Not .SelectionFont Is Nothing Then

                With .SelectionFont
                    If .Italic = True Then
                        ' Same toggle as underline, using Italic (2); e.g. Regular 0 becomes 2,
                        ' and Bold+Italic 3 becomes 1.
                        Style = .Style - FontStyle.Italic
                    Else
                        Style = .Style + FontStyle.Italic
                    End If
                    RTF.SelectionFont = New Font(.FontFamily, .Size, Style)
                End With

                If RTF.SelectionLength > 0 Then
                    xHayCambios = True
                End If
                RTF.Focus()
            End If

        End With

    End Sub

    Private Sub btn_negrita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_negrita.Click

        With RTF
            Dim Style As FontStyle
            If .SelectionFont IsNot Nothing Then

                With .SelectionFont
                    If .Bold = True Then
                        ' Same toggle using Bold (1); e.g. Italic 2 becomes Bold+Italic 3.
                        Style = .Style - FontStyle.Bold
                    Else
                        Style = .Style + FontStyle.Bold
                    End If
                    RTF.SelectionFont = New Font(.FontFamily, .Size, Style)
                End With

                If RTF.SelectionLength > 0 Then
                    xHayCambios = True
                End If
                RTF.Focus()
            End If

        End With
    End Sub

    Private Sub btn_imprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_imprimir.Click
        ' Printing is never disabled, so it also works in read-only mode, using the stored path.
        RTF.Imprimir(xnombre_fichero)
    End Sub

    Private Sub btn_grabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_grabar.Click
        Try
            PonerEstado(Traducs.Traducs.Traduc(19361))
            RTF.SaveFile(xnombre_fichero)
            ' Cleared before calling the exit handler so that it closes the form without asking
            ' about unsaved changes.
            xHayCambios = False
            PonerEstado(Traducs.Traducs.Traduc(19362))
            btnSalir_Click(sender, e)
        Catch ex As Exception
            zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(19363), ex.Message), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            ' On failure the dirty flag stays set and the form stays open, so the user can retry
            ' or exit with the prompt.
            PonerEstado(Traducs.Traducs.Traduc(19364))
        End Try
    End Sub

    Private Sub btn_borrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_borrar.Click
        Try
            ' Starts as No, and No is the default button, so anything other than an explicit Yes
            ' keeps the file.
            Dim r As DialogResult = vbNo
            zInterCU.MessageBoxQuestion(Traducs.Traducs.Traduc(21631), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, r, zMsgBox.EstiloBasico.Medio, 0, False)
            If r = vbYes Then
                ' Deletes through the application's remote file system, while MostrarDocumento
                ' checks existence with the local file system.
                zClsAplicacion.RemoteFileSystem.DeleteFile(xnombre_fichero)

                RTF.Clear()
                RTF.SelectionFont = New Font("Arial", 12, FontStyle.Regular)

                ' Cleared after Clear, which fires TextChanged, so the following exit closes
                ' without a prompt.
                xHayCambios = False
                btnSalir_Click(sender, e)
            End If
        Catch ex As Exception
            ' Any failure, including the deletion itself, leaves the form open with its current
            ' content.
            zInterCU.MessageBoxOk(String.Format(Traducs.Traducs.Traduc(19365), ex.Message), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
        End Try
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_salir.Click
        ' Clean documents close at once; with changes, any answer other than Yes cancels the
        ' close.
        If xHayCambios Then
            Dim r As DialogResult = vbNo
            zInterCU.MessageBoxQuestion(Traducs.Traducs.Traduc(19366), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, r, zMsgBox.EstiloBasico.Medio, 0, False)
            If r <> vbYes Then Exit Sub
        End If
        Me.Close()
    End Sub

    '================================================================================================================
    '== BARRA DE ESTADO ==
    '================================================================================================================

    Private Sub PonerEstado(ByVal Estado As String, Optional ConservarEstadoAnterior As Boolean = False)
        ' Every call in this form uses the default False, so the saved text is empty and leaving a
        ' button blanks the label, including a status set after a failed save.
        If ConservarEstadoAnterior Then
            xStatusOld = tsStatusLabel.Text
        Else
            xStatusOld = ""
        End If
        tsStatusLabel.Text = Estado
    End Sub

    ''' <summary>
    ''' One handler serves MouseLeave for all twelve toolbar buttons and restores the saved status
    ''' text.
    ''' </summary>
    Private Sub ResetEstado(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_italica.MouseLeave, btn_borrar.MouseLeave, btn_imprimir.MouseLeave, btn_color.MouseLeave, btn_font.MouseLeave, btn_grabar.MouseLeave, btn_jc.MouseLeave, btn_jd.MouseLeave, btn_ji.MouseLeave, btn_negrita.MouseLeave, btn_salir.MouseLeave, btn_subrayado.MouseLeave
        tsStatusLabel.Text = xStatusOld
    End Sub

    ''' <summary>
    ''' Although named MouseHover, these handlers are wired to MouseEnter; each one shows a
    ''' translated hint in the status label.
    ''' </summary>
    Private Sub btn_jc_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_jc.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(19367))
    End Sub

    Private Sub btn_jd_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_jd.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(19368))
    End Sub

    Private Sub btn_ji_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ji.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(19369))
    End Sub

    Private Sub btn_negrita_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_negrita.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(13158))
    End Sub

    Private Sub btn_italica_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_italica.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(13159))
    End Sub

    Private Sub btn_subrayado_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_subrayado.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(13160))
    End Sub

    Private Sub btn_font_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_font.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(19370))
    End Sub

    Private Sub btn_color_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_color.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(19371))
    End Sub

    Private Sub btn_btn_imprimir_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_imprimir.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(837))
    End Sub

    Private Sub btn_borrar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_borrar.MouseEnter
        ' The translated text has its first letter capitalised before it is shown.
        PonerEstado(zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(13348)))
    End Sub

    Private Sub btn_grabar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_grabar.MouseEnter
        PonerEstado(zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(16091)))
    End Sub

    Private Sub btnSalir_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_salir.MouseEnter
        PonerEstado(Traducs.Traducs.Traduc(1577))
    End Sub

    Private Sub FormEditorRTFTeclado_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape and Alt+F4 both go through the exit handler, so unsaved changes still get the
        ' confirmation prompt.
        If e.KeyCode = Keys.Escape OrElse (e.KeyCode = Keys.F4 AndAlso e.Alt) Then
            e.Handled = True
            btnSalir_Click(sender, e)
        End If
    End Sub

    '================================================================================================================
    '== TRADUCC FORMULARIO ==
    '================================================================================================================

    Protected Sub TraducirFormulario()
        Me.Text = zClsString.PrimeraEnMayusculas(Traducs.Traducs.Traduc(7437))     ' Editor Documentación
    End Sub

End Class
