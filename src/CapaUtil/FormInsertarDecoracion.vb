' Shows a picker dialog with three flow panels of thumbnails, loaded from the design-images folder
' by filename wildcard patterns. It returns the user's choice as a PanelResize, read through
' zPanelSeleccionado once the dialog closes with OK. Clicking a thumbnail builds an image element
' from the file mapped to that thumbnail in hashPictures. The line button builds a coloured
' rectangle instead. Cancel closes with DialogResult.Cancel and leaves no element.
Option Explicit On
#Region "Imports"
Imports AbcnetDualLib
Imports Traducs.Traducs
Imports CapaRecursos
Imports System.Security.Cryptography
Imports System.IO
#End Region

Public Class FormInsertarDecoracion
    Inherits FormBaseVisualConPie
    ''' <summary>
    ''' Keyed by the PictureBox instance, with the full path of the file it came from as the value.
    ''' It is filled while loading and read back on click.
    ''' </summary>
    Dim hashPictures As New Hashtable

    ''' <summary>
    ''' Stays Nothing until a choice is made; any previous element is disposed before being
    ''' replaced.
    ''' </summary>
    Dim mPanelR As PanelResize = Nothing


    Public Sub New()
        ' Llamada necesaria para el Diseñador de Windows Forms.
      InitializeComponent()
      ' Must follow InitializeComponent, because it writes to designer-created buttons.
      TraducirFormulario()

      ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Public ReadOnly Property zPanelSeleccionado As PanelResize
        Get
            Return mPanelR
        End Get
    End Property

    Private Sub PanelLineaVertical_Paint(sender As Object, e As PaintEventArgs)
        Dim PenBlackWidth = New Pen(Color.Black, 4)
        e.Graphics.DrawLine(PenBlackWidth, (Me.Width - PenBlackWidth.Width) / 2.0!, Me.Height * 0.1!, (Me.Width - PenBlackWidth.Width) / 2.0!, Me.Height * 0.9!)
        PenBlackWidth.Dispose()
    End Sub

    Private Sub ZBotonCancelar_Click(sender As Object, e As EventArgs) Handles ZBotonCancelar.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub FormInsertarObjeto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' These are Directory.GetFiles wildcards, and their order sets the order thumbnails
            ' appear in each panel.
            Dim ListaPatrones As List(Of String) = New List(Of String) From {
           "barra-000-*",
           "barra-180-*",
           "gbarra*"
         }
            CargarImagenesEnPestanya(BarrasVertFlowLayoutPanel, ListaPatrones)

            ListaPatrones = New List(Of String) From {
           "barra-090-*",
           "barra-270-*",
           "hbarra*"
         }
            CargarImagenesEnPestanya(BarrasHorFlowLayoutPanel, ListaPatrones)

            ListaPatrones = New List(Of String) From {
           "PLANTA-*",
           "decor-000-*",
           "decor-180-*",
           "decor-090-*",
           "decor-270-*",
           "decor-360-*"
         }
            CargarImagenesEnPestanya(DecoracionFlowLayoutPanel, ListaPatrones)

        Catch ex As Exception
         ' A failure here, such as a missing folder, shows the error and also skips the vertical
         ' centring below.
         zInterCU.MessageBoxOk(Traduc(7175), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
            Exit Sub
        End Try

        ' Keeps X and centres vertically in the working area, e.g. area height 1040 and form
        ' height 600 give Y = 220.
        Me.Location = New Point(Me.Location.X, CInt((My.Computer.Screen.WorkingArea.Height - Me.Height) / 2.0))
    End Sub

    Private Sub CargarImagenesEnPestanya(DestinoImagenes As FlowLayoutPanel, ListaPatrones As List(Of String))
        For Each item As String In ListaPatrones
            For Each Nombrefichero As String In Directory.GetFiles(zClsAplicacion.Rutas.ImagenesDisenyoSalon, item)
                Try
                    Dim Imagen As Bitmap = zClsGraf.bCargarImagenBmp(Nombrefichero)

                    Dim pxb As New PictureBox
                    pxb.Image = Imagen
                    pxb.SizeMode = PictureBoxSizeMode.StretchImage
                    pxb.BackgroundImageLayout = ImageLayout.Center
                    pxb.BorderStyle = BorderStyle.FixedSingle
                    ' Sizing the box to the bitmap makes StretchImage draw it at its natural
                    ' scale.
                    pxb.Size = Imagen.Size

                    DestinoImagenes.Controls.Add(pxb)

                    hashPictures.Add(pxb, Nombrefichero)

                    AddHandler pxb.Click, AddressOf PictureBox_Click

                Catch ex As FileNotFoundException
                Catch ex As NullReferenceException
                End Try
            Next
        Next
    End Sub

    Private Sub PictureBox_Click(sender As Object, e As EventArgs)
      Dim Nombrefichero As String = hashPictures.Item(sender)
      Dim size As Size
      Try
         ' The file is reloaded only to read its dimensions and is disposed at once. The element
         ' keeps the file name, not the bitmap.
         Using bmpTamanyo As Bitmap = zClsGraf.bCargarImagenBmp(Nombrefichero)
            size = bmpTamanyo.Size
         End Using
      Catch ex As NullReferenceException
         zInterCU.MessageBoxOk(Traduc(7161), MessageBoxIcon.Error, zMsgBox.EstiloBasico.Medio, 0, False)
         Exit Sub
      End Try

      mPanelR?.Dispose()
      mPanelR = New PanelResize With {.Size = size, .zTipoDeControl = zModImpresionDeclaracions.TipoElemento.IMAGEN, .zCodSeccion = 0, .zNombreFicheroImagen = Nombrefichero}
      Me.DialogResult = DialogResult.OK
      Me.Close()
    End Sub

    Private Sub ZBotonLinea_Click(sender As Object, e As EventArgs) Handles ZBotonLinea.Click
        ColorDialog1.Color = Color.Black
        ' Cancelling the colour choice leaves this dialog open for another selection.
        If ColorDialog1.ShowDialog <> DialogResult.OK Then
            Exit Sub
         End If
         mPanelR?.Dispose()

         ' The rectangle always starts at 100x100, filled with the chosen colour.
         mPanelR = New PanelResize With {.zTipoDeControl = zModImpresionDeclaracions.TipoElemento.RECTANGULO,
                                         .zColorFondo = ColorDialog1.Color,
                                         .Size = New Size(100, 100)}
         Me.DialogResult = DialogResult.OK
         Me.Close()

      End Sub

    Protected Sub TraducirFormulario()
        ZBotonCancelar.Text = zClsString.PrimeraEnMayusculas(Traduc(577).ToUpper)
      ZBotonLinea.Text = Traduc(7169).ToUpper
    End Sub


End Class
