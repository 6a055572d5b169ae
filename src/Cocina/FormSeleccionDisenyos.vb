' A picker that lists the design files found in the designs folder in two lists and hands the
' chosen file name back to the caller. The Lineal list holds files matching MONMAT*.DIS and the
' Driver list holds files matching MONDRV*.DIS. Seleccionar fills both lists, shows the form, and
' copies xNombreDis and xCancelar into its ByRef parameters once MostrarFormulario returns.
' Clicking a listed item stores its name and closes the form, while Escape or Funcion1 sets the
' cancel flag instead.
Imports Traducs.Traducs
Imports CapaUtil.zInterCU

Public Class FormSeleccionDisenyos
    Inherits CapaUtil.FormBaseVisualConPie

    Private xNombreDis As String
    Private xCancelar As Boolean
    Private RutaFic As String = CapaUtil.zClsAplicacion.Rutas.Disenyos
    ''' <summary>
    ''' When True, OnLoad hides the Driver list and its title and narrows the form to show a single
    ''' list.
    ''' </summary>
    Private MostrarUnSoloTipo As Boolean = False
    Private xSeleccionPorDefecto As String = ""

    Public Sub New()

        InitializeComponent()
        CapaUtil.ClsAutoScale.escalaFormTPV(Me)
        TraducirFormulario()
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        MyBase.OnLoad(e)

        If MostrarUnSoloTipo Then
            LabelTituloMatricial.Text = "DISEÑOS EXISTENTES"
            LabelTituloDriver.Visible = False
            Driver.Visible = False
            ' The base width of 230 is scaled by the width ratio, so a ratio of 1.5 gives 345
            ' pixels.
            Me.Size = New Size(CInt(230.0F * CapaUtil.ClsAutoScale.ProporcionWidth()), Me.Height)
        End If

    End Sub

    Public Sub Seleccionar(ByRef NombreDis As String, ByRef Cancelar As Boolean, ByVal DisenoPorDefecto As String)

        ' Seeding with the caller's value means a close without a list click or cancel returns
        ' NombreDis unchanged.
        xNombreDis = NombreDis
        xCancelar = False
        xSeleccionPorDefecto = DisenoPorDefecto
        LlenarDisenyos(Lineal, "MONMAT*.DIS")
        LlenarDisenyos(Driver, "MONDRV*.DIS")
        MostrarFormulario(Me, Nothing)
        NombreDis = xNombreDis
        Cancelar = xCancelar

    End Sub

    Private Sub LlenarDisenyos(ByVal Lista As ListBox, ByVal FiltroFichero As String)

        Dim Archivos() As String
        Dim Archivo As String
        Dim NuevoIndice As Integer

        Archivos = CapaUtil.zClsAplicacion.RemoteFileSystem.GetFilesIO(CapaUtil.zClsAplicacion.Rutas.Disenyos, FiltroFichero, System.IO.SearchOption.TopDirectoryOnly)
        For Each Archivo In Archivos
            ' Keeps only the text after the last backslash, so "…\MONMAT01.DIS" becomes
            ' "MONMAT01.DIS".
            Dim FicSinRuta As String = Archivo.Substring(Archivo.LastIndexOf("\") + 1)
            NuevoIndice = Lista.Items.Add(FicSinRuta)
            ' The default must be a bare file name to match, and if several entries match, the
            ' last one stays selected.
            If FicSinRuta = xSeleccionPorDefecto Then
                Lista.SelectedIndex = NuevoIndice
            End If
        Next

    End Sub

    Private Sub FormSeleccionDisenyos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape goes through the exit handler, so both ways of leaving set the cancel flag
            ' the same way.
            Funcion1_Click(Funcion1, Nothing)
        End If
    End Sub

    Private Sub Funcion1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Funcion1.Click

        xCancelar = True
        Me.Close()

    End Sub

    Private Sub Inkjet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Driver.Click

        ' A click that leaves nothing selected is ignored and the form stays open.
        If Not Driver.SelectedItem Is Nothing Then
            xNombreDis = Driver.SelectedItem.ToString()
            xCancelar = False
            Me.Close()
        End If

    End Sub

    Private Sub Lineal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lineal.Click

        If Not Lineal.SelectedItem Is Nothing Then
            xNombreDis = Lineal.SelectedItem.ToString()
            xCancelar = False
            Me.Close()
        End If

    End Sub

    Protected Overridable Sub TraducirFormulario()

        LabelTituloDriver.Text = Traduc(11234)
        LabelTituloMatricial.Text = Traduc(2408)
        Me.Text = Traduc(2409)

        Funcion1.Text = Traduc(608) 'Salir

    End Sub

End Class
