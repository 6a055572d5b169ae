' Deletes home-delivery customer points, or their history, for a range of customer codes. iniciar
' has to run first: it sets the window title and stores the process type in wprefijo, and
' BorrarPuntosSoDo later reads that value. The delete button reads the range from two editors and
' asks for confirmation. It asks twice when select-all is checked. BorrarPuntosSoDo then runs a
' stored procedure, reports the result and logs it on success. The client buttons open a selection
' list and copy the chosen customer into the start or end editor.
Imports System.Data.SqlClient
Imports CapaRecursos
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos
Imports TraduccionDll.Traducc
Imports Handys

Public Class ClearPointsForm2

    Private wFoco As zClsFoco
    Private wprefijo As String


    Private Sub CargarPermisosFormulario()

    End Sub

    ''' <summary>
    ''' pes el tipo de Proceso: HST = Histórico; PTS = Puntos
    ''' </summary>
    ''' <param name="pes"></param>
    ''' <remarks></remarks>
    Public Sub iniciar(ByVal pes As String)

        ' IIf evaluates both Traduc calls, then keeps one. For "HST" the title is the translated
        ' "Borrado de Histórico " followed by the translated "Servicio A Domicilio".
        Me.Text = CStr(IIf(pes = "HST", Traduc("Borrado de Histórico ", Comunicaciones.nIdioma), Traduc("Borrado de Puntos ", Comunicaciones.nIdioma))) & Traduc("Servicio A Domicilio", Comunicaciones.nIdioma)

        cargartextos()
        wprefijo = pes
    End Sub


    Private Sub cargartextos()


        Me.Label8.Text = Traduc("Label8", Comunicaciones.nIdioma)

        PonerToolTip()

    End Sub
    Private Sub PonerToolTip()

        ' Delays are in milliseconds: the tip shows for 5 s, appears after 1 s, and takes 0.5 s
        ' when moving between controls.
        Dim tlp As New ToolTip With {
            .AutoPopDelay = 5000,
            .InitialDelay = 1000,
            .ReshowDelay = 500,
            .ShowAlways = True
        }


        ' This Tag holds the same help key that Btn_Ayuda_Click passes to Ayuda.
        Me.HelpButton.Tag = "AYUDA_BORRAR_PUNTOS_DOMICILIO"

        tlp.SetToolTip(HelpButton, Traduc("Pulse aquí para obtener ayuda sobre este punto del programa", Comunicaciones.nIdioma))

    End Sub

    Private Sub FacturacionGrupos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F10
                ' Pressing F10 calls the help handler directly with no sender, which gives the
                ' same result as clicking HelpButton.
                Btn_Ayuda_Click(Nothing, New MenuBase.ClickCMEventArgs(TellaNoBotonSinFoco.TipoBoton.Ayuda))
        End Select
    End Sub

    Private Sub Btn_Ayuda_Click(sender As Object, e As MenuBase.ClickCMEventArgs) Handles HelpButton.Click
        Ayuda(Traduc("AYUDA_BORRAR_PUNTOS_DOMICILIO", Comunicaciones.nIdioma))
    End Sub


    Private Sub btn_borrar_puntos_Click(sender As Object, e As TellaNoBotonSinFoco.ClickCMEventArgs) Handles DeletePointsButton.Click

        Dim sCodCliInicial As String
        Dim sCodCliFinal As String
        Dim txtmsg As String

        Dim MsgId As Integer
        Dim rspta As New Generic.List(Of String)

        ' Appending "" gives an empty string instead of Nothing when the editor has no value.
        sCodCliInicial = CStr(Me.InitialClientAmountEditor.Value) & ""
        sCodCliFinal = CStr(Me.FinalClientAmountEditor.Value) & ""

        ' With select-all checked, message 153 and then BORRAR_TODO_SOD must both return "Aceptar"
        ' as their first item. The editor range is still passed.
        If Me.SelectAllCheck.Checked() Then
            MsgId = 153
            txtmsg = Traduc(BrabeRo.BDPSh.fsGetMensaje(MsgId), Comunicaciones.nIdioma)
            rspta = BrabeRo.BDPSh.fnDialogoEleccion(txtmsg, Comunicaciones.nIdioma)

            If rspta.Item(0) = "Aceptar" Then
                txtmsg = Traduc(BrabeRo.BDPSh.fsGetMensaje(LineaMsg.BORRAR_TODO_SOD), nIdioma)
                rspta = BrabeRo.BDPSh.fnDialogoEleccion(txtmsg, nIdioma)
                If rspta.Item(0) = "Aceptar" Then
                    Call BorrarPuntosSoDo(sCodCliInicial, sCodCliFinal)
                End If
            End If

        Else
            ' Without select-all, a single confirmation of the filtered deletion is enough.
            txtmsg = Traduc(BrabeRo.BDPSh.fsGetMensaje(LineaMsg.BORRAR_FILTRADO_SOD), nIdioma)
            rspta = BrabeRo.BDPSh.fnDialogoEleccion(txtmsg, nIdioma)
            If rspta.Item(0) = "Aceptar" Then
                Call BorrarPuntosSoDo(sCodCliInicial, sCodCliFinal)
            End If
        End If

    End Sub

    Private Sub BorrarPuntosSoDo(sCodCliInicial As String, sCodCliFinal As String)

        Dim codigo As String
        Dim desc As String

        ' The procedure is created under the points name so its two range parameters can be added.
        ' NombreSp below then picks the procedure that actually runs, and both procedures receive
        ' these same parameters.
        CapaDatos.CDatos2.CrearSp("PUNTOS_tbl_puntos_clientes_sdo_BorradoMasivo")
        With CapaDatos.CDatos2.SpParams
            .Add("@cliente_inicial", SqlDbType.VarChar).Value = sCodCliInicial
            .Add("@cliente_final", SqlDbType.VarChar).Value = sCodCliFinal
        End With

        ' The prefix also sets the log code and description. "PTS" logs code 174 and "HST" logs
        ' code 175.
        Select Case wprefijo

            Case "PTS"
                CapaDatos.CDatos2.NombreSp = "PUNTOS_tbl_puntos_clientes_sdo_BorradoMasivo"
                codigo = "174"
                desc = "el borrado de puntos de clientes servicio a domicilio"

            Case "HST"
                CapaDatos.CDatos2.NombreSp = "PUNTOS_tbl_hist_puntos_clientes_sdo_BorradoMasivo"
                codigo = "175"
                desc = "el borrado de histórico de puntos de clientes servicio a domicilio"
        End Select

        CapaDatos.CDatos2.Ejecutar()

        'si no hay error: "Proceso finalizado."

        If String.IsNullOrWhiteSpace(CapaDatos.CDatos2.SpError) Then

            Call Mensaje(174, "", "", "Informativo")
            Dim RutaFichero As String = CDatos2.BDatosRuta + "\"

            CDatos2.LogInsert(BrabeRo.cComDatos, Comunicaciones.nIdSesion,
                              Comunicaciones.RevConf.nVersMenu,
                              "FormPuntosBorrarSDO",
                              codigo, RutaFichero, "",
                              desc,
                              "", Now())
        Else
            Mensaje(CDatos2.SpError, nIdioma)
        End If

        ' Moves focus off the buttons and onto the footer panel after the process ends.
        Me.PanelPie.Focus()

    End Sub

    Private Sub btn_salir_Click(sender As Object, e As TellaNoBotonSinFoco.ClickCMEventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' InitialClientButton and FinalClientButton share this handler, and the sender decides which
    ''' editor receives the selection.
    ''' </summary>
    Private Sub TellaNoBotonClick2_Click(sender As Object, e As TellaNoBotonClick.ClickCMEventArgs) Handles InitialClientButton.Click, FinalClientButton.Click

        Dim qry, lbl As String
        Dim objlista As FormBaseSelecRepo

        lbl = Me.Label4.Text
        qry = "select dbo.PUNTOS_rtn_lineas_cliente_sdo_ClienteFinal(0,0,'')"
        objlista = New FormBaseSelecRepo("select fila, codigo, descripcion ", " clientes ", qry, lbl)

        Dim resul As New Dictionary(Of String, String)

        objlista.CampoBusqueda = "clientes"
        ' Widths follow the fila, codigo, descripcion columns, so fila gets zero width.
        objlista.AnchurasColumnas = "0,25,70"
        objlista.ComponentesOcultos(Comunicaciones.CMBO_TPROD) = True
        objlista.MultiSel = False
        objlista.EjecutarParametrizado = True
        objlista.ListarSinFiltrar = True
        objlista.VariosParametros = True
        objlista.VariosResultados = True

        resul = MostrarSelecSub(objlista)

        ' In Modificacion or TablaLeer mode the selection is discarded and neither editor changes.
        If GlobalBase.zModo = GlobalBase.tModo.Modificacion _
            OrElse GlobalBase.zModo = GlobalBase.tModo.TablaLeer Then
            Exit Sub
        End If

        If sender Is Me.FinalClientButton Then
            Call ResultadoZoom(Me.FinalClientAmountEditor, objlista)
        Else
            Call ResultadoZoom(Me.InitialClientAmountEditor, objlista)
        End If

    End Sub

    Private Sub btn_cliente_inicial_Click(sender As Object, e As EventArgs) Handles InitialClientButton.Click

    End Sub
End Class
