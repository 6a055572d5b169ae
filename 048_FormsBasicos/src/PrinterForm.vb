Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos
Imports Traducs
Imports CapaDatosProcesos
Imports AlvaLio
Imports ControlFiscal

Partial Public Class PrinterForm

#Region "Declaraciones"
    Const Constnom_impresora As String = "Nombre"
#End Region

#Region "PedirValoresDefecto"


    Private Sub PedirValoresDefectoImpresora(ByVal vModoRegistro As Integer)
        Dim loantigua As String
        Dim lonueva As String
        Dim locampos As String

        loantigua = ""
        lonueva = valordefectotabla
        locampos = Constnom_impresora

        If vModoRegistro = C_ModoNuevoRegistro Then
            lowStatusUpdate(mytrad("M001"))

            lolListaCampos = llomtocodigo.Cfg03_ColumnasSQL
            llrRowCampos = llods_impresoras.Impresoras.NewRow
            ' The field list comes from the code search button's column setting, so the values
            ' copied here follow whatever that button is configured to select.
            lomtocampos.copiaralfila(lolListaCampos, llrRowCampos) 'Copia los campos que se han enlazado a Codigo y Nombre

            llutablacampos = llods_impresoras.Impresoras
            llompcamposnuevos.RepasarCamposNuevos(llods_impresoras.Impresoras.TableName, llomform, llutablacampos)
            lomtocampos.CopiarValoresDefecto(llomform, lonueva, locampos)


            ' The table is cleared after the new-field pass above and before the real new row is
            ' built. The values copied into that row therefore come from the field list, not from
            ' any printer loaded earlier.
            llods_impresoras.Impresoras.Clear()
            llodr_impresoras = llods_impresoras.Impresoras.NewRow
            lomtocampos.copiaralfila(lolListaCampos, llodr_impresoras)
            lomtocampos.CopiarValoresDefecto(llomform, lonueva, locampos)
            ActivarBotonGrabar(False)
            lowStatusUpdate()
        End If
        ' Focus moves to Nombre in every mode, not only when a new record is started.
        Nombre.Focus()
    End Sub

#End Region

    Private Sub BuscarEnRed_Click(sender As Object, e As EventArgs) Handles BuscarEnRed.Click
        Dim returnLista As New List(Of CBusquedaSmartImpresora)
        Dim loimpresora As CBusquedaSmartImpresora
        Dim loform As FormListaBusqueda

        Dim row As DataRow

        lowStatusUpdate("Buscando impresoras...")
        Cursor = Cursors.WaitCursor

        Smart_Util.BuscarSmartImpresoras(returnLista)

        Cursor = Cursors.Default
        lowStatusUpdate()

        Dim lolLista As New List(Of CColumnaBusqueda)

        lolLista.Add(New CColumnaBusqueda("Nombre", 200, GetType(String), False, "Nombre del dispositivo", True))
        lolLista.Add(New CColumnaBusqueda("Estado", 200, GetType(String), False, "Estado del dispositivo", True))

        loform = New FormListaBusqueda(lolLista, lomform.Modo_Funcionamiento.Modo = e_Mode.AltaRegistro, True, True)

        For Each loimpresora In returnLista

            ' The device identifier goes into the "Nombre" column. The match below compares the
            ' selected row's "Nombre" against Identificador, so the two must stay in step.
            loform.llotablaresul.Rows.Add(loimpresora.Identificador, loimpresora.Estado.ToString)

        Next

        loform.ShowInTaskbar = False
        loform.ShowDialog(Me)

        If loform.llerespuesta = e_Respuesta.EnterRegistro Then

            If loform.lolRetorno.Count > 0 Then
                row = loform.lolRetorno(1) 'Seleecionar el código


                ' The list is filtered again by the current user before matching. If the chosen
                ' device is filtered out, PFN_Identificador keeps its old value.
                Smart_Util.FiltrarSmartImpresoras(True, FormModal.aclusuario.Identificador, "", returnLista)

                For Each loimpresora In returnLista
                    Try
                        If loimpresora.Identificador = row("Nombre") Then
                            PFN_Identificador.Text = loimpresora.Identificador
                            Exit For
                        End If
                    Catch ex As Exception
                        ' A failed comparison shows the message and moves on to the next device
                        ' instead of stopping the loop.
                        MsgBox("Error el obtener identificador de impresión")
                    End Try
                Next

            End If

        End If

    End Sub

    Private Sub BuscarPosForNet_Click(sender As Object, e As EventArgs) Handles PosForNetSearchButton.Click
        Dim returnLista As List(Of CBusquedaPosForNETDeviceInfo)
        Dim loopfn As CBusquedaPosForNETDeviceInfo
        Dim lomensaje As String
        Dim lomensajeaviso As String

        Try
            lowStatusUpdate("Buscando dispositivos...")
            Cursor = Cursors.WaitCursor

            lomensaje = Smart_Util.BuscarDispositivosPOSForNet(returnLista)

            Cursor = Cursors.Default

            If returnLista.Count = 0 Then
                lowStatusUpdate(String.Concat(" Terminada la búsqueda. ", lomensaje))
                MsgBox(String.Concat("No se ha encontrado nungún dispositivo. ", lomensaje))
            Else
                lowStatusUpdate(" Búsqueda de dispositivos terminada correctamente")

                lomensajeaviso = ""
                For Each loopfn In returnLista
                    If Not loopfn.EsClickOnce Then
                        lomensajeaviso = String.Concat("Version antigua de controlador POS for NET. Descarga la última version para máximas prestaciones.")
                    End If
                Next
                Dim loform As New FormSeleccionarElementoListaBusquedaLibre(returnLista)
                loform.ShowDialog(Me)

                If loform.llerespuesta = e_Respuesta.EnterRegistro Then
                    If returnLista.Count > 0 Then
                        Dim row As DataRow
                        row = loform.lolRetorno(1)

                        If Not row Is Nothing Then
                            PFN_Identificador.Text = row("Nombre")
                        End If

                    End If

                End If


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub PrintTest_Click(sender As Object, e As EventArgs) Handles PrintTestButton.Click
        Dim textoimprimir As String
        Dim lofmprint As IControlFiscalTextoNF


        textoimprimir = "La impresora ha realizado la impresión del documento de prueba correctamente."

        lowStatusUpdate("Impresión de documento de prueba...")
        Funciones_comunes.lotextoimprimir = Nothing

        ' The record is saved before the test document is built and sent.
        lomform.SaveData()
        lotipoimpresora = e_TipoImpresoraFiscal.Punto_Venta
        lofmprint = ReferenciaControladorFiscal("PrintTest")

        ' Without a fiscal controller for "PrintTest", the basic controller's budget document is
        ' used. It takes the text that was cleared above.
        If lofmprint Is Nothing Then
            lofmprint = lofmbasica.ImprimirPresupuesto(Funciones_comunes.lotextoimprimir)
        End If

        AgregarLinea(lofmprint, textoimprimir)
        lofmprint.GenerarDocumento()

        Dim resultOut As CDatoErrorDLL
        Dim device As Integer
        Dim codigoImpresora As Double?
        Dim asignacion As String

        codigoImpresora = Codigo.Value
        asignacion = AssignmentCombo.Text

        ' A printer without a code yet is connected as an uninitialised device. The assignment is
        ' the combo's text, which may be typed freely as well as picked from the list.
        If Not codigoImpresora.HasValue Then
            device = DispositivoImpresora_NoInicializado
        Else
            device = DispositivoImpresora
        End If

        ConectarDispositivoFiscal(lofmprint, device, asignacion, codigoImpresora)
        lofmprint.CerrarDocumento(False, resultOut)

        lowStatusUpdate()

        ' The document is closed before the device is disconnected.
        ControlFiscalDesconectar(lofmprint)

    End Sub

End Class
