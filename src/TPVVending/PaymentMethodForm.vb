Imports System.Drawing.Drawing2D

Partial Public Class PaymentMethodForm
    ''' <summary>
    ''' Pairs a payment picture and its label with the operation mode it selects.
    ''' </summary>
    Private Class PaymentOption
        ''' <summary>
        ''' The fields are declared WithEvents so that the Handles clause on Elegido can subscribe
        ''' to clicks on this place's picture and label.
        ''' </summary>
        Private WithEvents PagoCtrl As PictureBox
        Private WithEvents LabelCtrl As Label
        Public ReadOnly Property Data As PaymentRoute.OperationMode
        Private ReadOnly Formulario As PaymentMethodForm

        Public Sub New(ByVal Owner As PaymentMethodForm, ByVal Pago As PictureBox, ByVal Etiqueta As Label, ByVal Modo As PaymentRoute.OperationMode)
            Formulario = Owner
            PagoCtrl = Pago
            LabelCtrl = Etiqueta
            Data = Modo
        End Sub

        ''' <summary>
        ''' A touch on either the picture or its label hands this option's mode to the form. The
        ''' form then closes, and SeleccionarFormaPago returns that mode.
        ''' </summary>
        Private Sub Elegido(sender As Object, e As EventArgs) Handles PagoCtrl.Click, LabelCtrl.Click
            Formulario.Elegir(Data)
        End Sub
    End Class

    ''' <summary>
    ''' Shows the payment methods the terminal closes documents with (cash, card, at the counter,
    ''' prepaid card), each with its text colour and picture, in that order on the free places,
    ''' and returns the one the customer touches (0 when the customer leaves).
    ''' </summary>
    Public Function SeleccionarFormaPago(ByVal ColorFondo As Color,
                                         ByVal ConContado As Boolean, ByVal ColorContado As Color, ByVal GraficoContado As String,
                                         ByVal ConTarjeta As Boolean, ByVal ColorTarjeta As Color, ByVal GraficoTarjeta As String,
                                         ByVal ConBarra As Boolean, ByVal ColorBarra As Color, ByVal GraficoBarra As String,
                                         ByVal ConPrepago As Boolean, ByVal ColorPrepago As Color, ByVal GraficoPrepago As String) As PaymentRoute.OperationMode
        BackColor = ColorFondo
        ' Operacion is reset before the dialog opens, so leaving through ExitButton, or closing
        ' without a choice, returns 0.
        Operacion = 0
        Pagos = New List(Of PaymentOption)
        Dim Imagenes() As PictureBox = {Pago1Picture, Pago2Picture, Pago3Picture, Pago4Picture}
        Dim Etiquetas() As Label = {Pago1Label, Pago2Label, Pago3Label, Pago4Label}
        Dim Opciones() As Tuple(Of Boolean, Color, String, Image, PaymentRoute.OperationMode) = {
            Tuple.Create(ConContado, ColorContado, GraficoContado, ClsEstiloVending.DefaultImageFPEfectivo, PaymentRoute.OperationMode.Contado),
            Tuple.Create(ConTarjeta, ColorTarjeta, GraficoTarjeta, ClsEstiloVending.DefaultImageFPTarjeta, PaymentRoute.OperationMode.Tarjeta),
            Tuple.Create(ConBarra, ColorBarra, GraficoBarra, ClsEstiloVending.DefaultImageFPBarra, PaymentRoute.OperationMode.PagoEnBarra),
            Tuple.Create(ConPrepago, ColorPrepago, GraficoPrepago, ClsEstiloVending.DefaultImageFPTarjetaPrepago, PaymentRoute.OperationMode.TarjetaPrepago)}
        ' All four places are hidden first. Places that no enabled option fills stay hidden,
        ' including ones left visible by an earlier call.
        For i As Integer = 0 To Imagenes.Length - 1
            Imagenes(i).Visible = False
            Etiquetas(i).Visible = False
        Next
        For Each Opcion In Opciones
            If Not Opcion.Item1 Then Continue For
            ' Enabled options take the places in order, and the option count is the next free
            ' index. For example, with cash off and card and prepaid on, card goes to index 0 and
            ' prepaid to index 1. There are four options and four places, so n stays within 0 to
            ' 3.
            Dim n As Integer = Pagos.Count
            Etiquetas(n).ForeColor = Opcion.Item2
            ' When the configured picture loads as Nothing, the style's default picture for that
            ' method is shown instead.
            Imagenes(n).Image = If(CapaUtil.zClsGraf.bCargarImagen(Opcion.Item3), Opcion.Item4)
            Imagenes(n).Visible = True
            Etiquetas(n).Visible = True
            Pagos.Add(New PaymentOption(Me, Imagenes(n), Etiquetas(n), Opcion.Item5))
        Next
        ' ShowDialog blocks until Elegir or ExitButton_Click closes the form. Operacion then holds
        ' the result.
        ShowDialog()
        Return Operacion
    End Function

    ''' <summary>
    ''' The mode is stored before Close, because ShowDialog returns as soon as the form closes.
    ''' </summary>
    Private Sub Elegir(ByVal Modo As PaymentRoute.OperationMode)
        Operacion = Modo
        Close()
    End Sub

    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        Operacion = 0
        Close()
    End Sub
    Private Operacion As PaymentRoute.OperationMode
    Private Pagos As List(Of PaymentOption)
    Private Pagos_Vendedor As List(Of PaymentOption)
End Class
