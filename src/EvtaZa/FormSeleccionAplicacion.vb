''' <summary>
''' Selección de la aplicación a instalar entre las de la configuración (InstaladorConfig), y de
''' si se instalan sus datos de prueba. INSTALAR devuelve su instalador; CANCELAR o cerrar la
''' ventana devuelve Nothing y no se instala nada.
''' </summary>
Public Class FormSeleccionAplicacion
    Inherits Form

    ''' <summary>
    ''' Only the INSTALAR click sets this. PreguntarUsuario clears it before showing the dialog, so
    ''' CANCELAR or closing the window returns Nothing.
    ''' </summary>
    Private Instalador As InstaladorAplicacion
    Private WithEvents lstAplicaciones As New ListBox With {.Dock = DockStyle.Fill}
    Private ReadOnly chkDatosPrueba As New CheckBox With {.Text = "INSTALAR DATOS DE PRUEBA", .Dock = DockStyle.Bottom, .Height = 30}
    Private ReadOnly cmbDatosPrueba As New ComboBox With {.Dock = DockStyle.Bottom, .DropDownStyle = ComboBoxStyle.DropDownList, .Visible = False}
    Private WithEvents cmdInstalar As New Button With {.Text = "INSTALAR", .Dock = DockStyle.Bottom, .Height = 40}
    Private WithEvents cmdCancelar As New Button With {.Text = "CANCELAR", .Dock = DockStyle.Bottom, .Height = 40}

    Public Sub New()
        Text = "APLICACIÓN A INSTALAR"
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(420, 320)
        ' Each list item is an ElementoLista. DisplayMember shows its Texto, and AppSeleccionada
        ' reads back its App.
        lstAplicaciones.DisplayMember = "Texto"
        For Each App In InstaladorConfig.ListaAplicaciones
            lstAplicaciones.Items.Add(New ElementoLista With {.App = App, .Texto = App.DescripcionEfectiva()})
        Next
        Controls.AddRange({lstAplicaciones, chkDatosPrueba, cmbDatosPrueba, cmdInstalar, cmdCancelar})
        AcceptButton = cmdInstalar
        ' Selecting the first entry raises SelectedIndexChanged, which fills the test-data
        ' controls before the dialog opens. With an empty list nothing is selected, and INSTALAR
        ' does nothing.
        If lstAplicaciones.Items.Count > 0 Then lstAplicaciones.SelectedIndex = 0
    End Sub

    Public Function PreguntarUsuario(ByVal FPadre As Form) As InstaladorAplicacion
        Instalador = Nothing
        Me.ShowDialog(FPadre)
        Return Instalador
    End Function

    Private Function AppSeleccionada() As InfoAplicacion
        Dim Elemento = TryCast(lstAplicaciones.SelectedItem, ElementoLista)
        Return If(Elemento Is Nothing, Nothing, Elemento.App)
    End Function

    Private Sub lstAplicaciones_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstAplicaciones.SelectedIndexChanged
        Dim App = AppSeleccionada()
        If App Is Nothing Then Return
        ' Los datos de prueba se ofrecen si están en el origen; con varios, se elige cuáles.
        chkDatosPrueba.Enabled = App.ExisteDatosPruebaEnOrigen()
        ' Each change of application clears the check, so a choice made for another application is
        ' not carried over.
        chkDatosPrueba.Checked = False
        cmbDatosPrueba.Items.Clear()
        For Each Datos In App.DatosPrueba
            cmbDatosPrueba.Items.Add(Datos.Descripcion())
        Next
        ' The combo keeps its items even when hidden. With one data set, index 0 stays selected
        ' and is still passed to SeleccionarDatosPrueba on install.
        cmbDatosPrueba.Visible = App.ExistenDatosPruebaMultiples()
        If cmbDatosPrueba.Items.Count > 0 Then cmbDatosPrueba.SelectedIndex = 0
    End Sub

    Private Sub cmdInstalar_Click(sender As Object, e As EventArgs) Handles cmdInstalar.Click
        Dim App = AppSeleccionada()
        If App Is Nothing Then Return
        If cmbDatosPrueba.SelectedIndex >= 0 Then App.SeleccionarDatosPrueba(cmbDatosPrueba.SelectedIndex)
        ' Test data are installed only when the check is both enabled and ticked. A ticked box
        ' that is disabled counts as not ticked.
        Instalador = New InstaladorAplicacion(App, chkDatosPrueba.Enabled AndAlso chkDatosPrueba.Checked)
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        Instalador = Nothing
        Me.Close()
    End Sub

    ''' <summary>
    ''' Pairs each application with its caption, so the ListBox can show text yet return the
    ''' application.
    ''' </summary>
    Private Class ElementoLista
        Public Property App As InfoAplicacion
        Public Property Texto As String
    End Class
End Class
