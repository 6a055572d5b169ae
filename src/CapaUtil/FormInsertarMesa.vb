' Lets the user pick one element to insert into a room layout, either a table copied from a sample
' in the panel or defined in FormDefinirMesa, or stools defined in FormDefinirTaburetes, and
' closes with OK once chosen. The caller then reads ElementoAInsertar, EsMesa, TabureteTamanyo and
' UnidadesAInsertar. After the stool path, ElementoAInsertar stays Nothing, so EsMesa is False.
' The size and toggle buttons restyle the sample tables in place before one is picked.
Imports System.ComponentModel
Imports Traducs
Imports CapaRecursos

Public Class FormInsertarMesa

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        For Each Mesa As Control In FlowLayoutPanelMesas.Controls
            AddHandler Mesa.MouseClick, AddressOf MesaClickada
        Next
        ' Runs after InitializeComponent because it writes captions onto designer-created
        ' controls.
        TraducirFormulario()
    End Sub

    Private mElementoAInsertar As zIDisenyoSalonElemento = Nothing
    ''' <summary>
    ''' Default stool size, replaced only when the stool dialog returns OK.
    ''' </summary>
    Private mTabureteTamanyo As Size = New Size(35, 35)
    Private mUnidadesAInsertar As Integer = 1

    Public ReadOnly Property ElementoAInsertar As zIDisenyoSalonElemento
        Get
            Return mElementoAInsertar
        End Get
    End Property

    Public ReadOnly Property EsMesa As Boolean
        Get
            If mElementoAInsertar Is Nothing Then
                Return False
            Else
                Return TypeOf (mElementoAInsertar) Is Taula
            End If
        End Get
    End Property

    <Category("MIRETO")>
    Public ReadOnly Property TabureteTamanyo As Size
        Get
            Return mTabureteTamanyo
        End Get
    End Property

    <Category("MIRETO")>
    Public ReadOnly Property UnidadesAInsertar As Integer
        Get
            Return mUnidadesAInsertar
        End Get
    End Property

    Protected Sub MesaClickada(sender As Object, e As MouseEventArgs)
        mUnidadesAInsertar = 1
        ' The count comes from the masked edit, so typing 3 and then clicking a table gives three
        ' units.
        Integer.TryParse(UltraMaskedEditNumMesas.Value.ToString, mUnidadesAInsertar)

        RetornarElemento(CType(sender, Taula))
    End Sub

    Private Sub ButtonDefinirMesa_Click(sender As Object, e As EventArgs) Handles ZBotonDefinir.Click
        Using lFormDefinirMesa As New FormDefinirMesa
            If lFormDefinirMesa.ShowDialog = DialogResult.OK Then
                mUnidadesAInsertar = lFormDefinirMesa.Unidades
                RetornarElemento(lFormDefinirMesa.Taula2)
            End If
        End Using
    End Sub

    Private Sub RetornarElemento(Elemento As zIDisenyoSalonElemento)

        ' A table is copied into a new instance, so the caller never receives a control that
        ' belongs to this form's panel or to the child dialog. Only these six properties carry
        ' over to the copy.
        If TypeOf Elemento Is Taula Then
            Dim lTaula As Taula = Elemento
            Dim lNuevaMesa As New Taula With {
                .zTamanyo = lTaula.zTamanyo,
                .zComensales = lTaula.zComensales,
                .zForma = lTaula.zForma,
                .zOrientacion = lTaula.zOrientacion,
                .zPuntas = lTaula.zPuntas,
                .zMostrarPlatos = lTaula.zMostrarPlatos
            }
            mElementoAInsertar = lNuevaMesa
        Else
            mElementoAInsertar = Elemento
        End If
        ' Setting DialogResult before Close is what lets ShowDialog in the caller return OK.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonPlatos_Click(sender As Object, e As EventArgs) Handles ZBotonPlatos.Click
        For Each Mesa As Taula In FlowLayoutPanelMesas.Controls
            ' Each table flips its own flag, so tables that already differ stay out of step.
            Mesa.zMostrarPlatos = Not Mesa.zMostrarPlatos
        Next
        FlowLayoutPanelMesas.Refresh()
    End Sub

    Private Sub ButtonPuntas_Click(sender As Object, e As EventArgs) Handles ZBotonPuntas.Click
        For Each Mesa As Taula In FlowLayoutPanelMesas.Controls
            Mesa.zPuntas = Not Mesa.zPuntas
        Next
        FlowLayoutPanelMesas.Refresh()
    End Sub

    Private Sub UltraOptionSetTamanyo_ValueChanged(sender As Object, e As EventArgs) Handles UltraOptionSetTamanyo.ValueChanged
        Dim lTamanyo As Taula.enumTamanyoMesa
        ' The option order is the reverse of the enum names: index 0 selects Tamanyo3 and index 2
        ' selects Tamanyo1. Any other index leaves lTamanyo at the enum's zero value.
        Select Case CInt(UltraOptionSetTamanyo.Value)
            Case 0 : lTamanyo = Taula.enumTamanyoMesa.Tamanyo3
            Case 1 : lTamanyo = Taula.enumTamanyoMesa.Tamanyo2
            Case 2 : lTamanyo = Taula.enumTamanyoMesa.Tamanyo1
        End Select
        For Each Mesa As Taula In FlowLayoutPanelMesas.Controls
            Mesa.zTamanyo = lTamanyo
        Next
        ' Taula4 and Taula12 are hidden at Tamanyo1, and both are reset to 2 diners on every
        ' change.
        Taula4.Visible = Not lTamanyo = Taula.enumTamanyoMesa.Tamanyo1
        Taula12.Visible = Not lTamanyo = Taula.enumTamanyoMesa.Tamanyo1
        Taula4.zComensales = 2
        Taula12.zComensales = 2
        FlowLayoutPanelMesas.Refresh()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ZBotonCancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FlowLayoutPanelMesas_Resize(sender As Object, e As EventArgs) Handles FlowLayoutPanelMesas.Resize
        ' The first column and row follow the panel. The form becomes the panel's width and the
        ' height of the button strip plus the panel.
        TableLayoutPanelInsertar.ColumnStyles.Item(0).Width = FlowLayoutPanelMesas.Width
        TableLayoutPanelInsertar.RowStyles.Item(0).Height = FlowLayoutPanelMesas.Height
        Me.Size = New Size(FlowLayoutPanelMesas.Width,
                FlowLayoutPanelBotonesInsertar.Height + FlowLayoutPanelMesas.Height)
    End Sub

    Private Sub ZBotonInsertarTaburete_Click(sender As Object, e As EventArgs) Handles ZBotonInsertarTaburete.Click
        Using lFormDefinirTaburetes As New FormDefinirTaburetes
            If lFormDefinirTaburetes.ShowDialog = DialogResult.OK Then
                mTabureteTamanyo = lFormDefinirTaburetes.zTabureteTamanyo
                mUnidadesAInsertar = lFormDefinirTaburetes.zTaburetesAInsertar
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        End Using
    End Sub

    Private Sub ZBotonNumMesas_Click(sender As Object, e As EventArgs) Handles ZBotonNumMesas.Click
        Dim lDecimal As Decimal = -1
        ' The keypad value is used only when lCancelado comes back False, so closing the keypad
        ' leaves the edit unchanged.
        Dim lCancelado As Boolean = True
        zInterCU.TecladoNumerico(lDecimal, lCancelado, "1", "Mesas a insertar", False, True, "", ChrW(0), "", False, Nothing)
        If lCancelado = False Then
            UltraMaskedEditNumMesas.Value = lDecimal
        End If
    End Sub

    ''' <summary>
    ''' This is called from the constructor, so an override runs before any derived constructor
    ''' body.
    ''' </summary>
    Protected Overridable Sub TraducirFormulario()
        ZBotonCancelar.Text = Traduc(577).ToUpper
        ZBotonDefinir.Text = Traduc(12392)
        UltraOptionSetTamanyo.Items.Item(0).DisplayText = Traduc(12393)
        UltraOptionSetTamanyo.Items.Item(1).DisplayText = Traduc(12394)
        UltraOptionSetTamanyo.Items.Item(2).DisplayText = Traduc(12395)
        ZBotonPlatos.Text = Traduc(12396)
        ZBotonPuntas.Text = Traduc(7078).ToUpper
        ZBotonInsertarTaburete.Text = Traduc(12397)
        GroupBox1.Text = Traduc(2250)
        LabelMesasAInsertar.Text = Traduc(13253)
    End Sub

End Class
