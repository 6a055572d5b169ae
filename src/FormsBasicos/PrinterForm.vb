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
        ' A new printer starts as the kitchen's printer maintenance starts one (ClsImpresoras):
        ' no POS for NET device.
        If vModoRegistro = zModTipos.TipoModoMto.Edicion Then
            PFN_Tipo.Value = 0
            PFN_Identificador.Text = ""
        End If
        ' Focus moves to Nombre in every mode, not only when a new record is started.
        Nombre.Focus()
    End Sub

#End Region

    Private Sub BuscarEnRed_Click(sender As Object, e As EventArgs) Handles BuscarEnRed.Click
        Dim SplashEspere As New SplashEspere
        Dim RecursosTm As New CapaDatosCocina.DSRecursosRed.RecursosRedDataTable

        ' The printers shared on the network are added to the assignment list, next to the ones
        ' already listed.
        SplashEspere.zMostrar(Traducs.Traducs.Traduc(3565))
        zClsObtenerResursosRed.ObtenerRecursosRed(RecursosTm, "Recurso", zClsObtenerResursosRed.enumTipoRecursos.Impresoras)
        ResourceDataSet.RecursosRed.Merge(RecursosTm)
        RecursosTm.Dispose()
        SplashEspere.zOcultar()

    End Sub

    Private Sub BuscarPosForNet_Click(sender As Object, e As EventArgs) Handles PosForNetSearchButton.Click
        Dim Id As String
        Dim Cancelado As Boolean
        Dim Tipo As Perifericos.PosForNet.TipoDispositivo = CType(PFN_Tipo.Value, Perifericos.PosForNet.TipoDispositivo)

        Dim Awf As New SplashEspere
        Awf.zMostrar(Traducs.Traducs.Traduc(3568))
        Id = SelectorPOSForNet.SeleccionaDispositivo(Tipo, Cancelado)
        ' On cancel, the identifier is left as it was.
        If Not Cancelado Then
            PFN_Identificador.Text = Id
        End If
        Awf.zOcultar()

    End Sub

    Private Sub PrintTest_Click(sender As Object, e As EventArgs) Handles PrintTestButton.Click
        Dim msg As String
        Dim Prueba As New CapaDatosCocina.ClsImpresoras

        ' The test prints the printer as it is saved, through the kitchen's printer maintenance;
        ' an empty answer means it worked.
        Try
            Prueba.Leer(Codigo.Value)
            msg = Prueba.ImpresionDePrueba()
        Catch ex As Exception
            msg = ex.Message
        End Try

        If msg = "" Then
            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(3288), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Informacion)
        Else
            zInterCU.MessageBoxOk(msg, MessageBoxIcon.Information, zMsgBox.EstiloBasico.Informacion)
        End If

    End Sub

End Class
