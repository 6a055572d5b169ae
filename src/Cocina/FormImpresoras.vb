' Edits printer records: name, line widths, the control sequences sent for bold, tall, expanded
' and red text, the slip printer, display, cash drawer, paper cut and logo, and an optional POS
' for .NET device. The form handles the base form's cfg_* events to register its data maintenance
' object, binding sources, lookup control and focus order. When shown, it fills the assignment
' list with installed printers and the distinct assignments already stored, and a button adds
' printers found on the network. Other buttons load preset parameters into the current record,
' pick a POS for .NET device and run a test print.
Imports CapaDatosCocina
Imports CapaDatosCocina.DsImpresoras
Imports CapaUtil
Imports Traducs.Traducs

Public Class FormImpresoras
    Inherits zFormBase

    ''' <summary>
    ''' Data maintenance object for printers: its Referencia is handed to the base form, and its C
    ''' exposes the current record's fields, which the button handlers write directly.
    ''' </summary>
    Private Impresoras As New ClsImpresoras()

#Region "Constantes"

#End Region

#Region "Variables"

    Private ImpresorasSistema As System.Drawing.Printing.PrinterSettings.StringCollection

#End Region

#Region "Properties"

#End Region

#Region "Básicos Form"

    ''' <summary>
    ''' Registers the three search buttons with the base form's control-activation list, all with
    ''' the same flag pattern.
    ''' </summary>
    Private Sub FormImpresoras_cfg_ActivacionControles(c As zClsMtoControles) Handles Me.cfg_ActivacionControles

        c.Add(BuscarParametros, False, False, True)
        c.Add(BuscarEnRed, False, False, True)
        c.Add(BuscarPosForNet, False, False, True)

    End Sub
    ''' <summary>
    ''' Fills the assignment list once the form is on screen.
    ''' </summary>
    Private Sub FormImpresoras_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Me.ImpresorasExistentes()

    End Sub

    Private Sub FormImpresoras_cfg_ActivarTabla(c As zClsMtoCfgForm) Handles Me.cfg_ActivarTabla

        c.ID_Ayuda = 108
        c.TituloForm = Traduc(3557)

        ' The maintenance reference, dataset and both binding sources are given to the base form,
        ' so it manages the edited record and the assignment list together.
        c.Ref_Mto = Impresoras.Referencia
        c.Ref_DataSet = DsImpresoras

        c.AddBs(BsImpresoras)
        c.AddBs(RecursosRedBindingSource)

    End Sub

    Private Sub FormImpresoras_cfg_ConfigurarControles() Handles Me.cfg_ConfigurarControles

        ' The code lookup control searches the Impresoras table, shows the Codigo and Nombre
        ' columns, and is bound to the Codigo field.
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        CodigoBuscar.Cfg02_TablaSQL = "Impresoras"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Nombre"


    End Sub

    ''' <summary>
    ''' No report listings are registered for this form.
    ''' </summary>
    Private Sub FormImpresoras_cfg_Listados(sl As zClsSelectorListados) Handles Me.cfg_Listados

    End Sub

#End Region

#Region "Foco Form"

    Private Sub FormImpresoras_cfg_OrdenControles(f As zClsFoco) Handles Me.cfg_OrdenControles

        ' Focus order runs from code and name, through widths and control sequences, to the POS
        ' for .NET fields last. Every entry uses TipoRes.Ninguna with no extra arguments.
        f.Add(Codigo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Nombre, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(UltraComboEditor1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Ancho_Expandido, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Ancho_Caracteres, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Caracteres_Display, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Usar_Caracteres_Control, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Activar_Negrita, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Cancelar_Negrita, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Secuencia_Inicio1, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Secuencia_Inicio2, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Activar_Letra_Alta, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Cancelar_Letra_Alta, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Activar_Expandida, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Cancelar_Expandida, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Activar_Color_Rojo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Cancelar_Color_Rojo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Activar_SlipPrinter, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Cancelar_SlipPrinter, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Liberacion_Papel, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Esp_Cinta_Control, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Apertura_Cajon, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Inicializar_Impresora, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Activar_Display, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Cancelar_Display, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Borrar_Display, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Corte_Papel, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Tipo_Letra_Inicial, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Activar_Papel, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Salto_Lineas, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Expulsion_Papel_Slip, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(Lineas_Salto_Final, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        f.Add(Impresion_Logo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' Pos For Net *
        f.Add(PFN_Tipo, zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        f.Add(PFN_Identificador, zModTipos.TipoRes.Ninguna, Nothing, Nothing)

    End Sub

#End Region

#Region "Administración Form"

#End Region

#Region "Botones Form"

    Private Sub LblNombre_Click(sender As Object, e As EventArgs) Handles LblNombre.Click
    End Sub

    ''' <summary>
    ''' Lets the user choose a preset parameter set in FormParametrosAutomaticos and copies its
    ''' values into the current record, overwriting every sequence field.
    ''' </summary>
    Private Sub BuscarParametros_Click(sender As Object, e As EventArgs) Handles BuscarParametros.Click

        Dim cancelado As Boolean
        ' Thirty slots (indices 0 to 29). Only indices 1 to 29 are read below, in a fixed order
        ' that must match the order in which the selector fills them.
        Dim aux(29) As String

        Using frm As New FormParametrosAutomaticos

            frm.Seleccionar(cancelado, aux)

        End Using

        ' Nothing is written if the user cancelled or if the first slot came back empty.
        If aux(1) IsNot Nothing AndAlso Not cancelado Then

            ' Pushes any value still being typed in a bound control into the row first, so the
            ' preset values written below are not overwritten by it afterwards.
            BsImpresoras.EndEdit()

            With Impresoras.C


                ' An empty, blank or missing width becomes zero. Otherwise the string is converted
                ' implicitly, so "42" becomes 42, while text that is not a number raises a cast
                ' exception.
                If aux(1) Is Nothing Then .Ancho_Expandido = Decimal.Zero Else If aux(1).Trim = "" Then .Ancho_Expandido = Decimal.Zero Else .Ancho_Expandido = aux(1)
                If aux(2) Is Nothing Then .Ancho_Caracteres = Decimal.Zero Else If aux(2).Trim = "" Then .Ancho_Caracteres = Decimal.Zero Else .Ancho_Caracteres = aux(2)
                If aux(3) Is Nothing Then .Caracteres_Display = Decimal.Zero Else If aux(3).Trim = "" Then .Caracteres_Display = Decimal.Zero Else .Caracteres_Display = aux(3)

                ' Loading presets always turns on the use of control characters.
                .Usar_Caracteres_Control = True

                ' Slots 4 to 27 are copied unchanged, even when Nothing, in field order; bold on
                ' and off come last in slots 28 and 29.
                .Secuencia_Inicio1 = aux(4)
                .Secuencia_Inicio2 = aux(5)

                .Activar_Letra_Alta = aux(6)
                .Cancelar_Letra_Alta = aux(7)

                .Activar_Expandida = aux(8)
                .Cancelar_Expandida = aux(9)

                .Activar_Color_Rojo = aux(10)
                .Cancelar_Color_Rojo = aux(11)

                .Activar_SlipPrinter = aux(12)
                .Cancelar_SlipPrinter = aux(13)

                .Liberacion_Papel = aux(14)
                .Impresion_Logo = aux(15)
                .Esp_Cinta_Control = aux(16)

                .Apertura_Cajon = aux(17)
                .Inicializar_Impresora = aux(18)

                .Activar_Display = aux(19)
                .Cancelar_Display = aux(20)
                .Borrar_Display = aux(21)

                .Corte_Papel = aux(22)
                .Tipo_Letra_Inicial = aux(23)
                .Activar_Papel = aux(24)

                .Salto_Lineas = aux(25)
                .Expulsion_Papel_Slip = aux(26)
                .Lineas_Salto_Final = aux(27)

                .Activar_Negrita = aux(28)
                .Cancelar_Negrita = aux(29)


            End With

        End If

    End Sub

    ''' <summary>
    ''' Fills the RecursosRed list with every installed printer name, then adds each distinct
    ''' Asignacion already saved in the Impresoras table, so existing assignments can be chosen even
    ''' when that printer is not installed here.
    ''' </summary>
    Private Sub ImpresorasExistentes()

        Dim ta As New zTableAdapter

        For Each NombreImpresora As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters

            DSRecursosRed.RecursosRed.AddRecursosRedRow(NombreImpresora)

        Next

        Dim RecursosTm As New DSRecursosRed.RecursosRedDataTable
        Dim DtImpresoras As New DsImpresoras.ImpresorasDataTable

        ' Holds the last assignment added; because it starts empty, a blank first assignment is
        ' never added.
        Dim Recurso As String = ""
        ' Reads the Codigo and Asignacion columns of the Impresoras table into a local table.
        ta.Fill(DtImpresoras, "Codigo, Asignacion", "Impresoras", "", "Asignacion", True, True, "")

        ' Recorremos las Asignaciones para sacar los grupos de asignaciones

        Dim Tm As DataRow()
        Dim ImpresorasRow As ImpresorasRow

        ' Sorting by Asignacion puts equal names next to each other, so comparing each row only
        ' with the previous one removes duplicates. For example, Barra, BARRA, Cocina yields Barra
        ' and Cocina, because the comparison trims and ignores case.
        Tm = DtImpresoras.Select("", "Asignacion")
        For Each ImpresorasRow In Tm

            If Recurso.Trim.ToUpper <> ImpresorasRow.Asignacion.Trim.ToUpper Then

                RecursosTm.AddRecursosRedRow(ImpresorasRow.Asignacion)
                Recurso = ImpresorasRow.Asignacion

            End If

        Next

        ' Adds the collected assignments to the list that already holds the installed printers.
        DSRecursosRed.RecursosRed.Merge(RecursosTm)
    End Sub

    ''' <summary>
    ''' Shows a wait splash while network printers are listed into the "Recurso" column of a
    ''' temporary table. The table is merged into the assignment list and then disposed.
    ''' </summary>
    Private Sub BuscarEnRed_Click(sender As Object, e As EventArgs) Handles BuscarEnRed.Click

        Dim SplashEspere As New SplashEspere
        Dim RecursosTm As New DSRecursosRed.RecursosRedDataTable

        SplashEspere.zMostrar(Traduc(3565))

        zClsObtenerResursosRed.ObtenerRecursosRed(RecursosTm, "Recurso", zClsObtenerResursosRed.enumTipoRecursos.Impresoras)

        DSRecursosRed.RecursosRed.Merge(RecursosTm)

        RecursosTm.Dispose()

        SplashEspere.zOcultar()

    End Sub

    ''' <summary>
    ''' Asks the POS for .NET selector for a device of the type chosen in PFN_Tipo, behind a wait
    ''' splash. The returned identifier is stored only if the user did not cancel, and focus then
    ''' moves to the identifier field either way.
    ''' </summary>
    Private Sub BuscarPosForNet_Click(sender As Object, e As EventArgs) Handles BuscarPosForNet.Click
        Dim Id As String
        Dim Cancelado As Boolean

        Dim Tipo As Perifericos.PosForNet.TipoDispositivo

        ' The combo value is converted implicitly to the device type enum, so its item values must
        ' match that enum.
        Tipo = PFN_Tipo.Value

        Dim Awf As New SplashEspere
        Awf.zMostrar(Traduc(3568))
        Id = SelectorPOSForNet.SeleccionaDispositivo(Tipo, Cancelado)
        If Not Cancelado Then
            Impresoras.C.PFN_Identificador = Id
        End If
        Awf.zOcultar()
        Enfocar(PFN_Identificador)
    End Sub

#End Region

#Region "Traducir Form"

    ''' <summary>
    ''' Calls the base first so the shared texts are set, then sets this form's labels, buttons,
    ''' tabs and combo items from the translation table.
    ''' </summary>
    Protected Overrides Sub TraducirFormulario()

        MyBase.TraducirFormulario()

        'Activar Color Rojo'
        LblActivar_Color_Rojo.Text = Traduc(879)        'Activar Color Rojo:'

        'Activar Display'
        LblActivar_Display.Text = Traduc(880)           'Activar Display:'

        'Activar Expandida'
        LblActivar_Expandida.Text = Traduc(881)         'Activar Expandida:'

        'Activar Letra Alta'
        LblActivar_Letra_Alta.Text = Traduc(882)        'Activar Letra Alta:'

        'Activar Negrita'
        LblActivar_Negrita.Text = Traduc(883)           'Activar Negrita:'

        'Activar Papel'
        LblActivar_Papel.Text = Traduc(884)             'Activar Papel:'

        'Activar SlipPrinter'
        LblActivar_SlipPrinter.Text = Traduc(885)       'Activar SlipPrinter:'

        'Ancho (caracteres):'
        LblAncho_Caracteres.Text = Traduc(886)

        'Ancho Expandido (caracteres):'
        LblAncho_Expandido.Text = Traduc(887)

        'Apertura Cajón:'
        LblApertura_Cajon.Text = Traduc(888)

        'Asignación Impresora'
        LblAsignacion.Text = Traduc(889)

        'Borrar Display:'
        LblBorrar_Display.Text = Traduc(890)

        'Buscar dispositivos'
        BuscarPosForNet.Text = Traduc(715)

        'Buscar en red'
        BuscarEnRed.Text = Traduc(891)

        'Cancelar Color Rojo:'
        LblCancelar_Color_Rojo.Text = Traduc(893)

        'Cancelar Display:'
        LblCancelar_Display.Text = Traduc(894)

        'Cancelar Expandida:'
        LblCancelar_Expandida.Text = Traduc(895)

        'Cancelar Letra Alta:'
        LblCancelar_Letra_Alta.Text = Traduc(896)

        'Cancelar Negrita:'
        LblCancelar_Negrita.Text = Traduc(897)

        'Cancelar SlipPrinter:'
        LblCancelar_SlipPrinter.Text = Traduc(898)

        'Caracteres Display:'
        LblCaracteres_Display.Text = Traduc(899)

        'Código'
        LblCodigo.Text = Traduc(1)          'Código'

        'Corte Papel:'
        LblCorte_Papel.Text = Traduc(900)

        'Dispositivos POS for NET'
        GroupBox3.Text = Traduc(902)

        'Esp. Cinta Control:'
        LblEsp_Cinta_Control.Text = Traduc(903)

        'Expulsión Papel Slip:'
        LblExpulsion_Papel_Slip.Text = Traduc(904)

        'Identificador:'
        PFN_IdentificadorLabel.Text = Traduc(537)

        'Impresión Logo:'
        LblImpresion_Logo.Text = Traduc(905)

        'Inicializar Impresora:'
        LblInicializar_Impresora.Text = Traduc(907)

        'Liberación del Papel:'
        LblLiberacion_Papel.Text = Traduc(908)

        'Líneas de Salto al Final'
        LblLineas_Salto_Final.Text = Traduc(909)

        'Nombre'
        LblNombre.Text = Traduc(7)          'Nombre'

        'Param. Impresoras'
        BuscarParametros.Text = Traduc(910)
        ' These indexes follow the order of PFN_Tipo's items and UltraTabControl1's tabs, so
        ' adding or reordering items or tabs needs matching changes here.
        PFN_Tipo.Items(0).DisplayText = Traduc(721)         ' Ninguno
        PFN_Tipo.Items(1).DisplayText = Traduc(906)         ' Impresora
        PFN_Tipo.Items(2).DisplayText = Traduc(892)         ' Cajón
        PFN_Tipo.Items(3).DisplayText = Traduc(901)         ' Display
        UltraTabControl1.Tabs(0).Text = Traduc(3)           'Datos Generales
        UltraTabControl1.Tabs(1).Text = Traduc(911)         'Pos For Net

        'Salto Líneas:'
        LblSalto_Lineas.Text = Traduc(912)

        'Secuencia 1 al Inicio'
        LblSecuencia_Inicio1.Text = Traduc(913)

        'Secuencia 2 al Inicio'
        LblSecuencia_Inicio2.Text = Traduc(914)

        'Tipo de dispositivo:
        PFN_TipoLabel.Text = Traduc(727)

        'Tipo de Letra Inicial:'
        LblTipo_Letra_Inicial.Text = Traduc(915)

        'Usar caracteres de Control'
        Usar_Caracteres_Control.Text = Traduc(916)


    End Sub

#End Region


    ''' <summary>
    ''' Runs a test print. An empty return means success and shows a translated confirmation. Any
    ''' other returned text, or the message of a thrown exception, is shown instead, with the same
    ''' information icon.
    ''' </summary>
    Private Sub TellaNoBotonClick1_Click(sender As Object, e As EventArgs) Handles TellaNoBotonClick1.Click
        Dim msg As String
        Try
            msg = Impresoras.ImpresionDePrueba()
        Catch ex As Exception
            msg = ex.Message
        End Try

        If msg = "" Then
            MessageBoxOk(Traduc(3288), MessageBoxIcon.Information, zMsgBox.EstiloBasico.Informacion, 0, False)
        Else
            MessageBoxOk(msg, MessageBoxIcon.Information, zMsgBox.EstiloBasico.Informacion, 0, False)
        End If
    End Sub
End Class
