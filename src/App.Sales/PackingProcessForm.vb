' Runs a packing station: the operator picks a packing profile, whose rows are loaded into the
' shared ProfileDataSet that the grid is bound to, then picks an article, asks the scale for a
' weight and issues a label. Picking an article fixes the article row and its price. Requesting a
' weight zeroes the scale with the article's tare, reads the weight and appends a priced row with
' a transaction number to ProfileDataSet.Empaquetado. The print button counts a label for the
' grid's current row and clears the inputs for the next article. On exit each Empaquetado row
' needs a supervisor password before its container is created, and the form then closes.
Option Strict On
Option Explicit On

Imports CapaRecursos.BotonNaranja
Imports CapaRecursos
Imports CapaDatos.DsPerfilDeEmpaquetado
Imports CapaUtil.zControlesUsu
Imports CapaDatos.DsArticulos
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Stocks
Imports CapaDatos
Imports FormsBasicos.FormImagenesProductos
Imports FormsBasicos.FormBasico
Imports FormsBasicos.SelectorArticulosFamilias
Imports CapaDatos.AccesoDatos
Imports CapaDatos_Gestion.gestion_perfilempaque
Imports CapaDatos_Gestion
Imports FormsBackOffice
Imports System.Globalization
Imports CapaUtil
Imports CapaDatos.DS_Articulos_Fichero
Imports CapaUtil.zContenedorPLUs
Imports CapaRecursos.zListaPlus
Imports CapaUtil.zControlesUsu.zListaPlus
Imports Infragistics.Win.UltraWinGrid

Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports Syncfusion.Windows.Forms.Tools
Imports CapaRecursos.BotonesLogo
Imports System.Drawing
Imports FormsBasicos

Public Class PackingProcessForm
    Inherits FormBaseVisualConPie

#Region " Declaraciones Globales "
    ''' <summary>
    ''' Running count of labels issued, raised by one in ImprimirEtiqueta each time the print button
    ''' is pressed.
    ''' </summary>
    Dim NLineasEmp As Decimal
    Dim CadenaRecuento As String
    ''' <summary>
    ''' Supervisor number that GetSupervisor stores; ButtonExit_Click compares each password entered
    ''' at exit against it.
    ''' </summary>
    Dim NumActualUsuSupervisor As String
    Dim Cod_Articulo As Decimal
    Dim Desc_Articulo As String
    ''' <summary>
    ''' Article chosen in ButtonItems_Click; ButtonRequestWeight_Click does nothing while it is
    ''' Nothing, and CalcularPesoYprecios reads its code and name into each new row.
    ''' </summary>
    Dim dr_articulo As DsArticulos.ArticulosRow
    Dim dr_diseno As DsDisenosEtiquetas.DisenosEtiquetasRow
    ''' <summary>
    ''' Set from the article's PrecioVenta when it is sold by weight, then passed to
    ''' CalcularPesoNeto and stored in the row as the price per kilo.
    ''' </summary>
    Dim Precio_kilo As Decimal
    Dim LineaPrecio As Decimal
    ''' <summary>
    ''' Weight last read from the scale; ButtonPrintLabel_Click passes it to ImprimirEtiqueta and
    ''' then resets it to 0.
    ''' </summary>
    Dim Peso As Decimal
    Dim TipoEnvase As Integer
    ''' <summary>
    ''' Tare of the selected article; it is used to zero the scale before weighing and is written
    ''' into the row.
    ''' </summary>
    Dim TaraActual As Decimal
    Dim LoteGlobal As String
    ''' <summary>
    ''' Transaction number put on the next Empaquetado row; CalcularPesoYprecios raises it by one
    ''' after each row, so rows added during the form's life get consecutive numbers.
    ''' </summary>
    Dim Num_Transaccion As Decimal
    Dim balanzaconectada As Boolean
    Dim EmpaquetadoConectado As Boolean
#End Region

#Region " Métodos definidos por el usuario "

    ''' <summary>
    ''' Rebinds the grid to a fresh copy of the current terminal's packing profile and labels its
    ''' columns.
    ''' </summary>
    Public Sub LlenarGrid()

        'Limpiamos la dataset 
        ItemsBindingSource.Clear()

        'Cargamos el datsset GLOBAL con el cod Perfil de Empaquetado 
        ProfileDataSet = LoadPerfilEmp(drCurrentConfTPV.PerfilEmp, -1)
        ' The captions and read-only flags below go by column position, so the Empaquetado table
        ' must keep this column order and have at least 36 columns, or an index here throws.
        ItemsBindingSource.DataSource = ProfileDataSet

        Me.Grid.Columns(0).Header.Caption = "Código"
        Me.Grid.Columns(1).Header.Caption = "Fecha. Caducidad"
        Me.Grid.Columns(2).Header.Caption = "Caducidad"
        Me.Grid.Columns(3).Header.Caption = "Fecha. C. Pref"
        Me.Grid.Columns(4).Header.Caption = "Consumo Pref"
        Me.Grid.Columns(5).Header.Caption = "Fecha. Envasado"
        Me.Grid.Columns(6).Header.Caption = "Fecha. Producción"
        Me.Grid.Columns(7).Header.Caption = "Lugar Despiece"
        Me.Grid.Columns(8).Header.Caption = "Ruta"
        Me.Grid.Columns(9).Header.Caption = "Lote"
        Me.Grid.Columns(10).Header.Caption = "Pregunta 1"
        Me.Grid.Columns(11).Header.Caption = "Pregunta 2"
        Me.Grid.Columns(12).Header.Caption = "Pregunta 3"
        Me.Grid.Columns(13).Header.Caption = "Pregunta 4"
        Me.Grid.Columns(14).Header.Caption = "Pregunta 5"
        Me.Grid.Columns(15).Header.Caption = "Respuesta 1"
        Me.Grid.Columns(16).Header.Caption = "Respuesta 2"
        Me.Grid.Columns(17).Header.Caption = "Respuesta 3"
        Me.Grid.Columns(18).Header.Caption = "Respuesta 4"
        Me.Grid.Columns(19).Header.Caption = "Respuesta 5"
        Me.Grid.Columns(20).Header.Caption = "Código Articulo"
        Me.Grid.Columns(21).Header.Caption = "Descripcion Articulo"


        Me.Grid.Columns(22).Header.Caption = "Precio Kilo"
        Me.Grid.Columns(23).Header.Caption = "Peso"
        Me.Grid.Columns(24).Header.Caption = "Precio Total"

        Me.Grid.Columns(25).Header.Caption = "Cadena Etiqueat"
        Me.Grid.Columns(26).Header.Caption = "Cadena Etiqueat2"
        Me.Grid.Columns(27).Header.Caption = "Cadena Etiqueat3"
        Me.Grid.Columns(28).Header.Caption = "Cadena Etiqueat44"
        Me.Grid.Columns(29).Header.Caption = "Cadena Etiqueat5"
        Me.Grid.Columns(30).Header.Caption = "Cadena Etiqueat6"
        Me.Grid.Columns(31).Header.Caption = "TipoEnvase"
        Me.Grid.Columns(32).Header.Caption = "PropUdSup"
        Me.Grid.Columns(33).Header.Caption = "PrecioUdSup"
        Me.Grid.Columns(34).Header.Caption = "Tara"

        Me.Grid.Columns(0).CellActivation = Activation.NoEdit
        Me.Grid.Columns(1).CellActivation = Activation.NoEdit
        Me.Grid.Columns(2).CellActivation = Activation.NoEdit
        Me.Grid.Columns(3).CellActivation = Activation.NoEdit
        Me.Grid.Columns(4).CellActivation = Activation.NoEdit
        Me.Grid.Columns(5).CellActivation = Activation.NoEdit
        Me.Grid.Columns(6).CellActivation = Activation.NoEdit
        Me.Grid.Columns(7).CellActivation = Activation.NoEdit
        Me.Grid.Columns(8).CellActivation = Activation.NoEdit
        Me.Grid.Columns(9).CellActivation = Activation.NoEdit
        Me.Grid.Columns(10).CellActivation = Activation.NoEdit
        Me.Grid.Columns(11).CellActivation = Activation.NoEdit
        Me.Grid.Columns(12).CellActivation = Activation.NoEdit
        Me.Grid.Columns(13).CellActivation = Activation.NoEdit
        Me.Grid.Columns(14).CellActivation = Activation.NoEdit
        Me.Grid.Columns(15).CellActivation = Activation.NoEdit
        Me.Grid.Columns(16).CellActivation = Activation.NoEdit
        Me.Grid.Columns(17).CellActivation = Activation.NoEdit
        Me.Grid.Columns(18).CellActivation = Activation.NoEdit
        Me.Grid.Columns(19).CellActivation = Activation.NoEdit
        Me.Grid.Columns(20).CellActivation = Activation.NoEdit
        Me.Grid.Columns(21).CellActivation = Activation.NoEdit
        Me.Grid.Columns(22).CellActivation = Activation.NoEdit
        Me.Grid.Columns(23).CellActivation = Activation.NoEdit
        Me.Grid.Columns(24).CellActivation = Activation.NoEdit
        Me.Grid.Columns(25).CellActivation = Activation.NoEdit
        Me.Grid.Columns(26).CellActivation = Activation.NoEdit
        Me.Grid.Columns(27).CellActivation = Activation.NoEdit
        Me.Grid.Columns(28).CellActivation = Activation.NoEdit
        Me.Grid.Columns(29).CellActivation = Activation.NoEdit
        Me.Grid.Columns(30).CellActivation = Activation.NoEdit
        Me.Grid.Columns(31).CellActivation = Activation.NoEdit
        Me.Grid.Columns(32).CellActivation = Activation.NoEdit
        Me.Grid.Columns(33).CellActivation = Activation.NoEdit
        Me.Grid.Columns(34).CellActivation = Activation.NoEdit

        ' Column 0 is captioned above but hidden, so its caption never shows; column 35 has no
        ' caption and is hidden too.
        Me.Grid.Columns(35).Hidden = True
        Me.Grid.Columns(0).Hidden = True

    End Sub


    ''' <summary>
    ''' Asks for a supervisor password and keeps the result as the number that exit confirmations
    ''' must match.
    ''' </summary>
    Private Sub GetSupervisor()
        Dim AuxNumActualUsuSupervisor As String = CapaPresentacion.Claves.PedirClaveUsuarioSincrono(cServGeneralSincrono, "Supervisor - Proceso de Empaquetado")
        NumActualUsuSupervisor = AuxNumActualUsuSupervisor
    End Sub

    Private Sub ImprimirEtiqueta(ByVal PesoEtiqueta As String)

        ' Grid row index is used as the index into Empaquetado, so this only picks the right row
        ' while the grid shows the rows in dataset order, unsorted and unfiltered.
        Dim dr_cabeceralineas As DsPerfilDeEmpaquetado.EmpaquetadoRow = ProfileDataSet.Empaquetado(Me.Grid.Row.Index)
        ' Drops the last four characters of CadenaEti, so "ABC1234567" gives "ABC123"; a CadenaEti
        ' under four characters gives Mid a negative length and it throws.
        Dim NumOperacion As String = Mid(dr_cabeceralineas.CadenaEti.ToString, 1, (dr_cabeceralineas.CadenaEti.ToString.Length - 4))

        ' 1S is a Short literal widened to Decimal, so the count goes up by one.
        NLineasEmp += 1S
    End Sub

    Public Sub LimpiarLineasDespuesRecuento()
    End Sub
    ''' <summary>
    ''' Calcula el valor del peso y los precios en relacion con el artículo seleccionado si es por peso
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcularPesoYprecios()
        ' Passed to PropUd and then stored in the row's PrecioUdSup position; arguments are
        ' evaluated left to right, so PropUd runs before this value is read for the next argument.
        Dim LInfoPeso As Decimal
        Dim ValorBruto As Decimal = 0
        Dim Precio_Media_EnTextoCadena As String
        Dim dr_cabeceralineas As DsPerfilDeEmpaquetado.EmpaquetadoRow
        ' ValorBruto starts at 0; after this call it is the value DatoPeso formats into the label
        ' weight below.
        CalcularPesoNeto(Me.Peso, ValorBruto, Precio_kilo)
        Me.LabelPrice.Text = zRedondeoTruncadoMedios(Precio_kilo)
        Dim PesoEtiqueta As String
        If Not dr_articulo Is Nothing Then
            ' The diseño row's CodPeso selects how DatoPeso formats the weight; a "." is appended
            ' to the result before it is converted with CDec for the row.
            PesoEtiqueta = DatoPeso(ValorBruto, CInt(dr_diseno.CodPeso), True) & "."
        Else
            PesoEtiqueta = CStr(Me.Peso)
        End If
        Dim strTotal As String = FunApp.RedondeoTruException(cServGeneralSincrono, dr_articulo.CodArticulo, LineaPrecio, True)

        LabelTotal.Text = strTotal


        ' Appends the weighed line straight into the shared dataset that the grid shows, with the
        ' current time in every date slot and empty strings for the text slots.
        dr_cabeceralineas = ProfileDataSet.Empaquetado.AddEmpaquetadoRow(LoteEmp, Now, Now, Now, "", Now, Now, "", "", LoteGlobal, "", "", "", "", "", "", dr_articulo.CodArticulo, dr_articulo.NomArticulo, Precio_kilo, CDec(PesoEtiqueta), LineaPrecio, _
                                                                    "", "", "", "", "", "", TipoEnvase, PropUd(LInfoPeso, True), LInfoPeso, Num_Transaccion, TaraActual, "")


        Num_Transaccion += 1

    End Sub

    Public Sub MostrarPreguntas()

        ' The specific culture for the employee's language code, as "es" gives "es-ES".
        AppCulture = New CultureInfo(CultureInfo.CreateSpecificCulture(drEmpleados.CodIdioma).Name, True)


        'Comprobamos si en Parametros generales en el apartado Prod. Artesanales se ha pedido por teclado preguntar fechas , numero de pre´gunats ....
        Dim AFechasPedirPorTeclado As ArrayList = FunApp.DatosFechasPedirPorTeclado(cServGeneralSincrono)
        Dim NPreguntasTPV As Integer

    End Sub

    ''' <summary>
    ''' Looks the article up in the loaded article table; when no row matches, the function ends
    ''' without Return and so yields the Decimal default, 0.
    ''' </summary>
    Private Function GetTaraArticulo(ByVal CodArticulo As Integer) As Decimal
        Dim r As ArticulosRow = CtlDtsArticulos.Articulos.FindByCodArticulo(CodArticulo)
        If Not r Is Nothing Then
            Return r.Tara
        End If
    End Function

#End Region

#Region " Métodos Generados por el Diseñador "

    Private Sub PackingProcessForm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

    End Sub
#End Region

#Region " Controles Eventos del Formularios "
#End Region

#Region " Botones "

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click

        ' Unconfirmed rows are only checked when at least one packing row exists; with none the
        ' form simply closes.
        If ProfileDataSet.Empaquetado.Rows.Count >= 1 Then


            Dim rows As DsPerfilDeEmpaquetado.EmpaquetadoRow
            ' The password is asked once per row, so three rows mean three prompts, and each row
            ' is confirmed or rejected on its own.
            For Each rows In ProfileDataSet.Empaquetado
                Dim AuxNumActualUsuSupervisor As String = CapaPresentacion.Claves.PedirClaveUsuarioSincrono(cServGeneralSincrono, "Supervisor - Proceso de Empaquetado")
                If Not String.IsNullOrEmpty(AuxNumActualUsuSupervisor) Then

                    ' Only a password equal to the stored supervisor number creates the container
                    ' for this row; if GetSupervisor never ran, the stored value is Nothing, which
                    ' VB compares as an empty string, so no non-empty entry matches.
                    If AuxNumActualUsuSupervisor = NumActualUsuSupervisor Then
                        FunAppCDAD.CrearEnvaseEmpaquetado(cServGeneralSincrono, rows, drArticulos, NumActualUsuSupervisor, drCurrentConfTPV, CEnter)
                    Else
                        MessageBox.Show("¡Faltan etiquetas por emitir! El pesaje no se ha finalizado.", "AVISO", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                Else
                    MessageBox.Show("¡Faltan etiquetas por emitir! El pesaje no se ha finalizado.", "AVISO", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                End If

            Next
        End If


        ' Reached whatever happened in the loop, so rows that were rejected are left without a
        ' container when the form closes.
        Me.Close()

    End Sub

    Private Sub ButtonSearchProfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearchProfile.Click
        Dim DR_Perfil As DsPerfilDeEmpaquetado.DatosParamEmpaquetadoRow
        ' Filters restricting the selector to packing profiles; Filtro and Valor start the search
        ' on the description with no value.
        Dim AFiltrosPerfil As ArrayList = ObtenerFiltrosPerfil()
        Dim Filtro As String = "Descripcion"
        Dim Valor As String = ""

        Dim cmd As CapaUtil.zCommand = New CapaUtil.zCommand

        'pasamos tablas a local para llenar grid siguiente enlace con files gestionar 
        Dim DtsT1 As DsPerfilDeEmpaquetado

        'Condicion para el bucle del formulario que por ahora nos servira el control de tipo de artculo y tipo de cliente opciones fisico , telefonico asignadas 
        Dim CondActive As Boolean = True

        ' Each pass shows the profile picker once; cancelling the picker (Nothing) ends the loop
        ' at the outer Else.
        While CondActive
            DR_Perfil = CType(CapaPresentacion.SelPerfilesEmpaquetado.Selector(cmd, cServGeneralSincrono, TPV, CEnter, Filtro, Valor, FichaVisual.enumTipoFicha.edicion, False, PasarPedidosVisual.enumTipoPerfil.Empaquetado, Nothing, AFiltrosPerfil), DsPerfilDeEmpaquetado.DatosParamEmpaquetadoRow)

            If Not DR_Perfil Is Nothing Then

                dr_CurrentPerfEmp = DR_Perfil

                If Not dr_CurrentPerfEmp Is Nothing Then

                    'Condicion para el bucle del formulario que por ahora nos servira el control de tipo de artculo y tipo de cliente opciones fisico , telefonico asignadas y tipo de cliente para grid
                    Dim CondActivate As Boolean = True

                    While CondActivate

                        ' Loads the chosen profile's rows through the binding source; the 2 and 0
                        ' are passed as they are to the load routine.
                        DtsT1 = EmpaquetadoEnty.LoadEmpaquetadoRow( _
                     cServGeneralSincrono, _
                     dr_CurrentPerfEmp.CodPerfil, _
                     2, _
                     TPV, _
                     CEnter, _
                     , _
                     , _
                     0, _
                     Me.ItemsBindingSource, _
                     DR_Perfil)


                        'Caso hay al menos fila cargar grid con dataset pasado a local 
                        If Not DtsT1.Empaquetado.Rows.Count = 0 Then
                            ' Both inner loops end on their first pass, either here when rows came
                            ' back or through Exit While after the warning, so each load runs once
                            ' per chosen profile.
                            CondActivate = False
                        Else
                            MessageBox.Show("¡ Los datos devueltos por la consulta no han devuelto ningún dato para crear tablas virtuales !", "AVISO", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            CondActive = True
                            Exit While
                        End If
                    End While

                    'Condicion para el bucle del formulario que por ahora nos servira el control de tipo de artculo y tipo de cliente opciones fisico , telefonico asignadas y tipo de cliente para grid
                    Dim CondActiver As Boolean = True

                    While CondActiver

                        ' Second query for the same profile; its outcome is judged through
                        ' ProfileDataSet, the dataset shared with the grid and the weighing code.
                        RealizarConsultaPerfilDeEmpaquetado(dr_CurrentPerfEmp, Me.ItemsBindingSource)


                        'Caso hay al menos fila cargar grid con dataset pasado a local 
                        If Not ProfileDataSet.Empaquetado.Rows.Count = 0 Then
                            CondActiver = False
                        Else
                            MessageBox.Show("¡ Los datos devueltos por la consulta no han devuelto ningún dato para crear tablas virtuales !", "AVISO", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            CondActive = True
                            Exit While
                        End If
                    End While


                    ' Set whatever the two loads returned, which overrides the True set in their
                    ' empty branches, so once a profile is chosen the picker is not reopened.
                    CondActive = False

                Else
                    MessageBox.Show("PERFIL MAL CONFIGURADO, debes seleccionar perfil de empaquetado para producintos exclusivamente", "AVISO", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    CondActive = True

                End If
            Else
                CondActive = False

            End If

        End While


    End Sub


    Private Sub ButtonItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItems.Click
        Dim Selectorart As SelectorArticulosFamilias ' Conectarse a la capa visual para utilizar el formulario de SelectorArticulosFamilias 

        Dim VActivarDesactivarTexto As Boolean = False

        ' The grid is disabled while the article selector is open and enabled again when it
        ' returns, whether or not an article was chosen.
        Grid.IsEnabled(False)

        dr_articulo = Selectorart.SelectorArticulosFamilias(cServGeneralSincrono, Me, KeyboardControl, drArticulos.CodArticulo, True, False, CBase.CodEmpresa, , , , , , , , , , , , , , )

        Grid.IsEnabled(True)


        If Not dr_articulo Is Nothing Then


            ' The specific culture for the employee's language code, as "es" gives "es-ES".
            AppCulture = New CultureInfo(CultureInfo.CreateSpecificCulture(drEmpleados.CodIdioma).Name, True)

            dr_articulo.EndEdit()
            Desc_Articulo = CStr(dr_articulo("NomArticulo"))
            LabelItemCode.Text = CStr(dr_articulo.CodArticulo)
            LabelItemDescription.Text = Desc_Articulo

            ' Translations are loaded only the first time an article is chosen and are then kept
            ' for the life of the form.
            If ObtTransControl Is Nothing Then
                ObtTransControl = getTranslations(New Traducs.ControlTraducido(Me, nombre, AppDomain.CurrentDomain.BaseDirectory, drEmpleados.CodIdioma, drEmpresas.Pais))
            End If

            'Si usamos peso para calcular el precio del artículo
            If dr_articulo("PorPeso").ToString = "V" Then

                'Recuperamos el valor de Peso del articulo
                Precio_kilo = CDec(dr_articulo("PrecioVenta").ToString)
                Me.LabelPrice.Text = zRedondeoTruncadoMedios(Precio_kilo)

            Else 'Si usamos un precio predeterminado

                Dim strPrecio As String

                ' For articles not sold by weight the price comes from the pricing routine; a
                ' Nothing result leaves the price label unchanged.
                strPrecio = FunAppCDAD.ObtenerDatosPrecio(cServGeneralSincrono, drEmpleados, CEnter, CBase, drEmpresas.NumDecimalesImporte, CStr(dr_articulo.CodArticulo), CtlDtsArticulos, Grid.FilterRow, TPV, CurrentDia, Me.PCultura, False, StockGlobalData, AppStyles, False, drPaises, NumPerfilHosteleriaCli)

                If Not strPrecio Is Nothing Then   'Si tenemos un precio seleccionado
                    'Ponemos el precio del artículo en el TextBox
                    LabelPrice.Text = CStr(FunApp.TruncaOredondea(CDec(strPrecio), CBase.DecimalesEscandallos, True))
                End If

                ' Focus moves to the weigh button only on this fixed-price branch.
                Me.ButtonWeigh.Focus()

            End If

        End If


    End Sub

    Private Sub ButtonWeigh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonWeigh.Click


        'Condicion para controlar que se ha seleccionado algun articulo o descripcion para realizar la etiqueta
        If Me.Grid.Columns(3).CellValue.ToString.Equals("") AndAlso Me.LabelPrice.Text.Equals("") Then

            MessageBox.Show("No hay articulo seleccionado para proceder al pesado de la etiqueta. ", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub

        End If

        'Puede darse la circunstancia de que aun no hayamos elegido un artículo.
        If Me.LabelItemDescription Is Nothing OrElse Me.LabelItemDescription.Text = "" Then
            Exit Sub
        End If

        If Me.LabelTotal.Text <> String.Empty Then
            Me.LabelTotal.Text = ""
        End If

    End Sub


    Private Sub ButtonSearchPrinter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSearchPrinter.Click


    End Sub

    Private Sub ButtonPrintLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonPrintLabel.Click


        ' The weight is passed before it is reset below, so the label gets the value read from the
        ' scale.
        ImprimirEtiqueta(CStr(Me.Peso))
        QuitarSeleccDePLUsAlPlantarse()
        LabelItemCode.Text = ""
        LabelItemDescription.Text = ""
        Me.Peso = 0
        LabelTotal.Text = ""
        LabelPrice.Text = ""
        ' Commits any pending edit on the bound packing rows before focus returns to the code
        ' label for the next article.
        ItemsBindingSource.EndEdit()
        LabelItemCode.Focus()
        ContinuarSeleccionDepartamentos()

    End Sub

    Private Sub ButtonRequestWeight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRequestWeight.Click

        ' Needs a chosen article, because the tare lookup below parses LabelItemCode, which is
        ' filled from the same article row.
        If Me.LabelItemDescription.Text = "" OrElse dr_articulo Is Nothing Then Exit Sub

        'Cogemos el Valor de la Tara del Articulo seleccionado.
        TaraActual = GetTaraArticulo(CInt(LabelItemCode.Text))

        ' The tare is read first because zeroing the scale takes it as input; the weight is then
        ' read in a separate call and priced into a new grid row.
        cmPeso._zPesoCero(cServGeneralSincrono, sender, e, TaraActual)
        Me.Peso = cmPeso._zPesoSoloPos(cServGeneralSincrono, sender, e)
        CalcularPesoYprecios()

    End Sub

#End Region

End Class
