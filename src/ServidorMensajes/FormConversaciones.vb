''' <summary>
''' A window that lists saved conversations and shows the messages of a chosen one in a grid bound
''' to DsServidorMensajes. OnLoad builds the list from ClsConvesaciones, the load button passes the
''' selected list position to Cargar with the dataset, and the delete button passes it to Borrar and
''' rebuilds the list from what Borrar returns. mIndexConversacionCargada is the state shared by
''' these handlers: it records which list position is on screen so that a deletion can clear the
''' grid or shift that position.
''' </summary>
Public Class FormConversaciones
    Inherits CapaUtil.FormBaseVisual

    Dim mConversaciones As ClsConvesaciones
    ''' <summary>
    ''' List position of the conversation whose messages fill the grid, or -1 when none is loaded.
    ''' </summary>
    Dim mIndexConversacionCargada As Integer

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Captions are translated before the base OnLoad runs, and the list is filled after it.
        Me.Icon = My.Resources.iconosmconectado
        TraducirFormulario()
        MyBase.OnLoad(e)
        mConversaciones = New ClsConvesaciones
        ListBoxConvesaciones.Items.AddRange(mConversaciones.LeerConvesaciones)
        mIndexConversacionCargada = -1
    End Sub

    Private Sub MensajesGrid_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles MensajeGrid.InitializeRow
        ' Each row is resized to fit its content.
        e.Row.PerformAutoSize()
    End Sub

    Private Sub ButtonSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSalir.Click
        Me.Close()
    End Sub

    Private Sub ButtonCargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCargar.Click
        If ListBoxConvesaciones.SelectedIndex = -1 Then
            CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(14477), CapaUtil.zMsgBox.EstiloBasico.mbInformacion, 0, False)
            Exit Sub
        End If
        mIndexConversacionCargada = ListBoxConvesaciones.SelectedIndex
        ' Layout and binding are paused while Cargar fills the dataset, then resumed in reverse
        ' order.
        MensajeGrid.SuspendLayout()
        MensajeBindingSource.SuspendBinding()
        mConversaciones.Cargar(ListBoxConvesaciones.SelectedIndex, DsServidorMensajes)
        MensajeBindingSource.ResumeBinding()
        MensajeGrid.ResumeLayout()
    End Sub

    Private Sub ButtonBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBorrar.Click
        Dim index As Integer = ListBoxConvesaciones.SelectedIndex
        If index = -1 Then
            CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(14477), CapaUtil.zMsgBox.EstiloBasico.mbInformacion, 0, False)
            Exit Sub
        End If
        If CapaUtil.zInterCU.MessageBoxQuestion(Traducs.Traducs.Traduc(14476), MessageBoxDefaultButton.Button2, CapaUtil.zMsgBox.EstiloBasico.mbInformacion, 0, False) = Windows.Forms.DialogResult.Yes Then
            ' Worked cases with position 3 loaded: deleting 3 empties the grid and sets -1,
            ' deleting 1 moves the loaded position to 2, and deleting 5 leaves it at 3.
            If mIndexConversacionCargada = index Then
                DsServidorMensajes.Mensaje.Clear()
                mIndexConversacionCargada = -1
            ElseIf mIndexConversacionCargada > index Then
                mIndexConversacionCargada -= 1
            End If
            ' The list is rebuilt from Borrar's result so its positions match the indexes used by
            ' Cargar and Borrar.
            ListBoxConvesaciones.Items.Clear()
            ListBoxConvesaciones.Items.AddRange(mConversaciones.Borrar(index))
        End If
    End Sub

    Protected Sub TraducirFormulario()
        ButtonBorrar.Text = Traducs.Traducs.Traduc(876)
        ButtonCargar.Text = Traducs.Traducs.Traduc(14441)
        Label1.Text = Traducs.Traducs.Traduc(14442)
        Me.Text = Traducs.Traducs.Traduc(14442)
        MensajeGrid.Text = Traducs.Traducs.Traduc(2229)
        ButtonSalir.Text = Traducs.Traducs.Traduc(608)
    End Sub

End Class
