Imports System.IO
Imports System.Data.SqlClient
Imports CapaDatos.UtilDatos
Imports CapaUtil.UtilUI
Imports CapaUtil
Imports ReportUtilCRXI
Imports System.Drawing.Printing

Public Class JalsavelndaLabelsForm

#Region "Foco zClsFoco"
    Private zfoco As zClsFoco
#End Region

    Private _UsoInterno As Boolean

#Region "Banderas Internas"


#End Region

#Region "Constructor"

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        Me.InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

        zfoco = New zClsFoco

    End Sub

#End Region


    Private Sub FormEtiJalsaVelnda_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub FormEtiJalsaVelnda_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Escape closes the form only when no modifier key is held.
        If Not e.Modifiers = 0 Then Return

        Select Case e.KeyCode
            Case Keys.Escape
                btnSalir_Click(ExitButton, New System.EventArgs)
        End Select
    End Sub

    Private Sub InicializarControles()
        ' Column 2 of the band is "Mesa" (Linea 0, Salon 1, Mesa 2). Its cell images are centred.
        UG.DisplayLayout.Bands(0).Columns(2).CellAppearance.ImageVAlign = Infragistics.Win.VAlign.Middle
        UG.DisplayLayout.Bands(0).Columns(2).CellAppearance.ImageHAlign = Infragistics.Win.HAlign.Center

    End Sub

    Private Sub AsignarPermisos()
        ' Nada
    End Sub

    Private Sub CargarDatos()
        CapaDatos.Mantenimientos_Carga.CargarListadoDisenyosEtiquetas(Me.LabelDesignDataSet.Etiqueta, _
                                                                      ETI_TipoEtiquetaInterna.CapaEtiquetas_JalsaVelndaMesas, _
                                                                      ETI_TipoEtiquetaExterna.CapaEtiquetas_ETI)
        ' The first row loaded into the design list is removed from the binding source, so it is
        ' never offered in the combo.
        Me.LabelDesignBindingSource.RemoveAt(0)

        CapaDatos.UtilDatos.CargarSalonesMesasEnMemoria(Me.RoomsDataSet.Salones)
    End Sub

    Private Sub CargarComboConfiguracionesJalsavelnda()
        Me.JalsavelndaConfigDataSet.VistaJalsavelndaInfoURL.Clear()

        Acceso_ConfiguracionJalsavelnda.cargar_vista_config_infoURL(JalsavelndaConfigDataSet.VistaJalsavelndaInfoURL)
    End Sub

    Private Sub FormEtiJalsaVelndaMesas_FormBaseVisual1_cmd_FormAsignarDatos() Handles Me.Load
        InicializarControles()
        AsignarPermisos()

        ' Profiles are loaded before designs and rooms, and the table is cleared first, so
        ' reloading does not duplicate rows.
        CargarComboConfiguracionesJalsavelnda()
        CargarDatos()
    End Sub

    Private Sub FormEtiJalsaVelndaMesas_FormBaseVisual1_cmd_FormActivadoOnce() Handles Me.Shown
        InicializarControles()
    End Sub

    Private Sub FormEtiJalsaVelndaMesas_FormBaseVisual1_cmd_FormDesactivado() Handles Me.Deactivate
        Me.KeyPreview = False
    End Sub

    Private Sub FormEtiJalsaVelndaMesas_FormBaseVisual1_cmd_FormActivado() Handles Me.Activated
        ' KeyPreview is on only while the form is active, so the form sees KeyUp before its
        ' controls do.
        Me.KeyPreview = True

        AsignarPermisos()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub btnEmitirEtiquetas_Click(sender As Object, e As EventArgs) Handles EmitLabelsButton.Click
        Dim xProcesadas, xNoProcesadas As Integer

        Dim xCmdInsert As SqlCommand

        Dim xError As ErrCapa
        Dim xTran As SqlTransaction

        Dim xFolderTmp As String = System.IO.Path.GetTempPath
        ' A fresh GUID folder under the temp path keeps each emission's QR images apart.
        ' VaciarDirectorio empties it after printing.
        Dim xFolderXMLVistasInformes As String = xFolderTmp & System.Guid.NewGuid.ToString
        Dim FicherosQR As List(Of CapaDatos.UtilDatos.RutaImagenQR)

        ' Zero rows in the profile combo means no self-ordering configuration exists, so no QR
        ' address can be built.
        If Me.ConfigInfoUrlCombo.DisplayLayout.Bands(0).GetRowCount(True) = 0 Then
            MsgBox("No existe ninguna configuración ni ningún local para la jalsavelnda." & System.Environment.NewLine & System.Environment.NewLine & _
                  "Debe crear alguna configuración de jalsavelnda en la opción de menú CONFIGURACIÓN -> RESTAURACIÓN -> ZONAS y LOCALES -> JALSAVELNDAS", MsgBoxStyle.Exclamation, "Atención")

            Exit Sub
        End If

        If ConfigInfoUrlCombo.Value Is Nothing Then
            MsgBox("Debe seleccionar una configuración en la lista de configuraciones que permita asignar el local de la jalsavelnda antes de emitir las etiquetas QR de las mesas de la jalsavelnda", _
                   MsgBoxStyle.Exclamation, "Atención")
            Exit Sub
        End If

        Me.EmitLabelsButton.Enabled = False

        xNoProcesadas = 0
        xProcesadas = 0

        Using xTran
            Dim xNumMesa As Integer
            Dim xIdConfigInfoURL As Integer = 0
            Dim xIdMesaCod As String = ""
            Dim xDescripcionMesa As String = ""

            ' Value comes from the combo's ValueMember, "Perfil".
            xIdConfigInfoURL = Me.ConfigInfoUrlCombo.Value

            '// Vamos leyendo las líneas del grid
            For Each xRow As Etiquetas.DsEti.JalsaVelndaRow In Me.LabelDataSet.JalsaVelnda
                '// Debemos volver a rellenar la descripción de la mesa y salón
                xNumMesa = CapaDatos.UtilDatos.ObtenerNumMesaPersonalizadoJalsavelnda(xRow.Salon, xRow.Mesa)

                xRow.SalonDescripcion = CapaDatos.UtilDatos.NombreSalon(xRow.Salon)
                xRow.SeccionDescripcion = CapaDatos.UtilDatos.SeccionNombreSalon(xRow.Seccion)
                xRow.SituacionDescripcion = CapaDatos.UtilDatos.SituacionNombreSalon(xRow.Situacion)
                xRow.MesaDescripcion = CapaDatos.UtilDatos.ObtenerDescripcionMesaPersonalizadoJalsavelnda(xRow.Salon, xNumMesa)

                xIdMesaCod = CapaDatos.UtilDatos.ObtenerIdMesaPersonalizadoJalsavelnda(xRow.Salon, xRow.Mesa)

                '// Asignamos la IP, Puerto y identificador de local de la jalsavelnda seleccionada,
                '// porque se añadirá a la URL del QR
                xRow.Ip = ConfigInfoUrlCombo.Rows(ConfigInfoUrlCombo.SelectedRow.Index).Cells("IP").Value
                xRow.Puerto = ConfigInfoUrlCombo.Rows(ConfigInfoUrlCombo.SelectedRow.Index).Cells("PUERTO").Value
                xRow.Local = ConfigInfoUrlCombo.Rows(ConfigInfoUrlCombo.SelectedRow.Index).Cells("LOCAL").Value

                '// Añadimos un parámetro más con el identificador de la mesa (por ahora se quedan en valores
                '// porque necesitamos los parámetros existentes también)
                xRow.IdMesaJalsavelnda = xIdMesaCod

            Next


            '// Generaremos los QR por cada mesa con el enlace y montaremos la ruta de cada imagen
            FicherosQR = CapaDatos.UtilDatos.GenerarFicherosQRdeMesasJalsavelnda(xFolderXMLVistasInformes, LabelDataSet, xIdConfigInfoURL)

            ' The transaction is opened only after the QR files exist, so generating them is not
            ' part of it. TransaccionOK is reached only after the insert succeeds and the labels
            ' have been sent to print.
            xTran = CapaDatos.UtilDatosTransacciones.ObtenerTransaccion("EMISIÓN DE ETIQUETAS DE MESAS JALSAVELNDA")

            '// Ejecutamos el guardado de las etiquetas, siempre y cuando hayan líneas de etiquetas a guardar
            If Me.LabelDataSet.JalsaVelnda.Rows.Count > 0 Then
                xCmdInsert = CapaDatos.UtilDatos.ObtenerCmdInsertTblParaEtiJalsaVelnda(xTran)

                xError = CapaDatos.UtilDatos.EjecutarInsertTblParaEtiJalsaVelnda(Me.LabelDataSet.JalsaVelnda, xCmdInsert, xTran, xNoProcesadas, xProcesadas)

                ' On an insert error the method leaves before TransaccionOK, so the label lines
                ' are not committed. The emit button is re-enabled so the user can retry.
                If xError.HayError Then
                    ' The message is shown here only when RepercutirAlUsuario is False.
                    If Not xError.RepercutirAlUsuario Then
                        MsgBox("Etiquetas jalsavelnda. Asignación de etiquetas para impresión - " & xError.DescripcionError, MsgBoxStyle.Critical, "Atención")
                    End If
                    EmitLabelsButton.Enabled = True
                    Exit Sub
                End If

            End If

            '// Emitimos las etiquetas con el diseño seleccionado
            Dim xFicheroPlantilla As String = Me.LabelDesignCombo.Text

            ' xProcesadas is the count reported by the insert step. It stays 0 when the grid has
            ' no lines.
            CapaDatos.UtilDatos.ImprimirEtiquetasJalsaVelndaQR(Me.LabelDataSet, xProcesadas, 0, xFicheroPlantilla, FicherosQR)


            '// Si todo ha ido bien confirmamos transacción
            CapaDatos.UtilDatosTransacciones.TransaccionOK(xTran)

            MsgBox("Emisión de etiquetas finalizada", MsgBoxStyle.Information, "Atención")

            '// Llamamos a vaciar el directorio para eliminar los temporales
            CapaDatos.UtilDatos.VaciarDirectorio(xFolderXMLVistasInformes)
        End Using

        Me.EmitLabelsButton.Enabled = True
    End Sub


    Private Sub BuscarSalon_Click(sender As Object, e As EventArgs) Handles RoomSearchButton.Click
        Dim xNumMesa As Integer

        If Me.CodeEditor.Value Is Nothing Then
            MsgBox("Debe indicar el nombre del salón", MsgBoxStyle.Exclamation, "Atención")
            Exit Sub
        End If


        ' The value holds the room code, which is looked up in Salones.Codigo. Its Descripcion is
        ' shown in RoomLinkedLabel.
        xNumMesa = CInt(Me.CodeEditor.Value)

        Me.RoomLinkedLabel.Cfg02_TablaLectura = "Salones"
        Me.RoomLinkedLabel.Cfg03_ColumnaLectura = "Codigo"
        Me.RoomLinkedLabel.Cfg04_ColumnaMostrar = "Descripcion"

        ' When the room is found, focus moves to the start table editor.
        If Me.RoomLinkedLabel.Cfg01_ControlEnlace Is Nothing Then Me.RoomLinkedLabel.Cfg01_ControlEnlace = Me.CodeEditor
        Me.RoomLinkedLabel.RealizarLectura()
        If Me.RoomLinkedLabel.Text <> "" Then
            Me.StartTableEditor.Focus()
        End If
    End Sub

    Private Sub TellaNoBotonAnyadirLectura_Click(sender As Object, e As EventArgs) Handles AddReadingButton.Click

        Dim xCodigoSalon As Integer
        Dim xCodMesaInicial As Integer
        Dim xNumMesaInicial As Integer
        Dim xDescripMesa, xIdMesaCod As String

        If Me.CodeEditor.Value Is Nothing Then
            MsgBox("Debe indicar el nombre del salón", MsgBoxStyle.Exclamation, "Atención")
            Exit Sub
        End If

        xCodigoSalon = CInt(Me.CodeEditor.Value)

        If Me.StartTableEditor.Value Is Nothing Then
            MsgBox("Debe indicar el número de la primera mesa", MsgBoxStyle.Exclamation, "Atención")
            Exit Sub
        End If

        xNumMesaInicial = CInt(Me.StartTableEditor.Value)

        '// Obtenemos primero el código de la mesa
        xCodMesaInicial = RecuperarMesaCodigo(xCodigoSalon, xNumMesaInicial)

        ' RecuperarMesaCodigo returns -1 when the table does not exist in that room.
        If xCodMesaInicial = -1 Then
            MsgBox("Debe seleccionar el código de la primera mesa", MsgBoxStyle.Exclamation, "Atención")
            Exit Sub
        End If

        '// Buscamos la descripción de la mesa en la tabla de mesas por su código
        xDescripMesa = ObtenerMesa_BuscarNumeroPorCodigo(xCodMesaInicial, xNumMesaInicial, xCodigoSalon, _
                                                         Nothing, Nothing, Nothing)

        '// Ahora montamos el Id de la mesa y los parámetros normalmente
        xIdMesaCod = ObtenerIdMesaPersonalizadoJalsavelnda(xCodigoSalon, xCodMesaInicial)

        '// Insertamos la línea en el grid
        Call Me.AnyadirLineaJalsaVelnda(xCodigoSalon, xNumMesaInicial, 1, xDescripMesa, xIdMesaCod)

        ' Focus returns to the room code for the next entry.
        Me.CodeEditor.Focus()
    End Sub

    Private Sub TellaNoBotonAnyadirRango_Click(sender As Object, e As EventArgs) Handles AddRangeButton.Click

        Dim xCodigoSalon As Integer
        Dim xCodMesaInicial, xCodMesaFinal As Integer
        Dim xNumMesaInicial, xNumMesaFinal As Integer
        Dim xCantidadEtiquetas As Integer
        Dim ContMesas As Integer
        Dim xDescripMesa, xIdMesaCod As String

        If Me.CodeEditor.Value Is Nothing Then
            MsgBox("Debe indicar el nombre del salón", MsgBoxStyle.Exclamation, "Atención")
            Exit Sub
        End If

        xCodigoSalon = CInt(Me.CodeEditor.Value)

        If Me.StartTableEditor.Value Is Nothing Then
            MsgBox("Debe indicar el número de la primera mesa", MsgBoxStyle.Exclamation, "Atención")
            Exit Sub
        End If

        xNumMesaInicial = CInt(Me.StartTableEditor.Value)

        ' A blank end table makes the range a single table.
        If Me.EndTableEditor.Value Is Nothing Then
            '// Si la mesa final está en blanco, tomamos la inicial como fin
            xNumMesaFinal = CInt(Me.StartTableEditor.Value)
        Else
            xNumMesaFinal = CInt(Me.EndTableEditor.Value)
        End If

        '// Obtenemos primero el código de la mesa
        xCodMesaInicial = RecuperarMesaCodigo(xCodigoSalon, xNumMesaInicial)
        '// Buscamos el código de la última mesa del rango
        xCodMesaFinal = RecuperarMesaCodigo(xCodigoSalon, xNumMesaFinal)

        ' RecuperarMesaCodigo returns -1 when no table matches the room and number.
        If xCodMesaInicial = -1 Then
            MsgBox("Debe seleccionar el código de la primera mesa", MsgBoxStyle.Exclamation, "Atención")
            Exit Sub
        Else
            ' If the end table is not found, its code falls back to the start table's code.
            If xCodMesaFinal = -1 Then xCodMesaFinal = xCodMesaInicial
        End If

        ' A blank count means one label per table. Zero is accepted by the editor's MinValue and
        ' gives a line with 0 labels.
        If Me.LabelCountEditor.Value Is Nothing Then
            '// Si no se entra cantidad, entendemos que sólo es una etiqueta
            xCantidadEtiquetas = 1
        Else
            xCantidadEtiquetas = CInt(Me.LabelCountEditor.Value)
        End If

        '// Hay que empezar a generar las etiquetas de las mesas
        ContMesas = xNumMesaInicial

        ' The range is inclusive. For example, start 5 and end 7 add tables 5, 6 and 7, each with
        ' xCantidadEtiquetas labels. If the end is below the start, no line is added.
        While ContMesas <= xNumMesaFinal

            '// Buscamos la descripción de la mesa
            xDescripMesa = ObtenerMesa_BuscarNumeroPorCodigo(xCodMesaInicial, ContMesas, xCodigoSalon, _
                                                       Nothing, Nothing, Nothing)

            '// Ahora montamos el Id de la mesa y los parámetros normalmente
            xIdMesaCod = ObtenerIdMesaPersonalizadoJalsavelnda(xCodigoSalon, xCodMesaInicial)

            '// Insertamos la línea del rango en el grid
            Call Me.AnyadirLineaJalsaVelnda(xCodigoSalon, ContMesas, xCantidadEtiquetas, xDescripMesa, xIdMesaCod)

            ContMesas = ContMesas + 1
        End While

        Me.CodeEditor.Focus()
    End Sub


    Private Sub AnyadirLineaJalsaVelnda(ByVal Salon As Integer, ByVal Mesa As Integer, ByVal NumEtiquetas As Integer, ByVal MesaDescripcion As String, _
                                       ByVal IdMesa As String)

        Dim xRowPadre As Etiquetas.DsEti.JalsaVelndaRow

        xRowPadre = Me.LabelDataSet.JalsaVelnda.NewJalsaVelndaRow

        xRowPadre.Salon = Salon
        xRowPadre.Mesa = Mesa
        xRowPadre.NumEti = NumEtiquetas
        xRowPadre.SalonDescripcion = CapaDatos.UtilDatos.NombreSalon(Salon)
        xRowPadre.SeccionDescripcion = CapaDatos.UtilDatos.SeccionNombreSalon(xRowPadre.Seccion)
        xRowPadre.SituacionDescripcion = CapaDatos.UtilDatos.SituacionNombreSalon(xRowPadre.Situacion)
        xRowPadre.MesaDescripcion = CapaDatos.UtilDatos.ObtenerDescripcionMesaPersonalizadoJalsavelnda(xRowPadre.Salon, xRowPadre.Mesa)
        ' The IP, port and local come from the selected row of ConfigInfoUrlCombo, so a profile
        ' must be selected before lines are added.
        xRowPadre.Ip = ConfigInfoUrlCombo.Rows(ConfigInfoUrlCombo.SelectedRow.Index).Cells("IP").Value
        xRowPadre.Puerto = ConfigInfoUrlCombo.Rows(ConfigInfoUrlCombo.SelectedRow.Index).Cells("PUERTO").Value
        xRowPadre.Local = ConfigInfoUrlCombo.Rows(ConfigInfoUrlCombo.SelectedRow.Index).Cells("LOCAL").Value

        '// Añadimos un parámetro más con el identificador de la mesa (por ahora se quedan en valores
        '// porque necesitamos los parámetros existentes también)
        xRowPadre.IdMesaJalsavelnda = IdMesa

        ' The row is added to JalsaVelnda, which feeds the grid through JalsavelndaBindingSource
        ' and becomes the set that is emitted.
        Me.LabelDataSet.JalsaVelnda.AddJalsaVelndaRow(xRowPadre)

    End Sub
End Class
