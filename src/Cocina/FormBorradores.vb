''' <summary>
''' Shows a list of data tables the user can tick for permanent deletion, behind two warning panels,
''' and reports whether a deletion ran. Load builds the ClsBorradorTablas object and fills the
''' checked list from its active tables. Shown opens the first warning, Continuar1 swaps it for the
''' second, and btnContinuar hides that and enables the action buttons. Every tick goes through
''' Marcar and then the whole list is redrawn from each table's Marcado flag, with BloquearEventos
''' stopping that redraw from feeding back into ItemCheck. Borrar asks for confirmation, calls
''' BorrarMarcados, sets HeBorrado and closes the form.
''' </summary>
Public Class FormBorradores
    Inherits CapaUtil.FormBaseVisualConPie
    Private TablasBorrar As CapaDatosCocina.ClsBorradorTablas
    ''' <summary>
    ''' True while this form's own code changes check states, so ItemCheck does not pass those
    ''' changes back to Marcar.
    ''' </summary>
    Private BloquearEventos As Boolean
    ''' <summary>
    ''' Set only by Borrar_Click and BotonCancelar_Click.
    ''' </summary>
    Private HeBorrado As Boolean
    ' ESTA FUNCION HACE TODO EL TRABAJO DE ELIMINACION DE DATOS

    Public Function MostrarConResultadoAccion() As Boolean
        ' The result is whatever HeBorrado holds when Mostrar returns.
        CapaUtil.zForm.Mostrar(Me, True, Nothing)
        Return HeBorrado
    End Function

    Private Sub MostrarListaTablasBorrar()
        Dim Des As String
        Dim T As CapaUtil.DefinicionTabla
        CheckTablas.Items.Clear()
        ' Items are added in TablasActivas order, so a list index can be used directly as a
        ' TablasActivas index in ItemCheck.
        For Each T In TablasBorrar.Conjunto.TablasActivas
            Des = ""
            ' Nivel 3 gives the prefix "___ ___ ". Nivel 1 or lower adds none, because the loop
            ' from 1 to 0 or below never runs.
            For K = 1 To T.Nivel - 1
                Des &= "___ "
            Next
            Des &= T.Descripcion
            CheckTablas.Items.Add(Des)
        Next
    End Sub

    Private Sub FormBorradorDatos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TraducirFormulario
        TablasBorrar = New CapaDatosCocina.ClsBorradorTablas
        Call MostrarListaTablasBorrar()
    End Sub

    Private Sub CheckTablas_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles CheckTablas.ItemCheck
        Dim Pos As Integer
        Dim Marcado As Boolean
        Dim IndiceGeneral As Integer
        ' Anything other than Unchecked, including Indeterminate, counts as marked.
        Marcado = (e.NewValue <> 0)
        Pos = e.Index
        IndiceGeneral = TablasBorrar.Conjunto.TablasActivas(Pos).IndiceGeneral
        If BloquearEventos = False Then
            BloquearEventos = True
            TablasBorrar.Marcar(IndiceGeneral, Marcado)
            BloquearEventos = False
            ' The list is refreshed from every table's Marcado flag, not just the clicked item, so
            ' it shows whatever state Marcar leaves behind.
            zActualizaVisualización()
        End If
    End Sub

    Private Sub zActualizaVisualización()
        BloquearEventos = True
        For Each T In TablasBorrar.Conjunto.TablasActivas
            ' IndiceActivo is used as the list position, so it must match the table's place in
            ' TablasActivas.
            CheckTablas.SetItemChecked(T.IndiceActivo, T.Marcado)
        Next
        BloquearEventos = False
    End Sub

    Private Sub PreavisoUno()
        ' First of the two warnings. Continuar1 then leads to the second one.
        Panel4.Visible = True
    End Sub

    Protected Overridable Sub TraducirFormulario()
        Me.Text = ("Borrador de Datos")
        SeleccionarTodo.Text = ("Seleccionar todo")
        DeseleccionarTodo.Text = ("Deseleccionar todo")
        Borrar.Text = CapaUtil.zClsString.PrimeraEnMayusculas("BORRAR")
        BotonCancelar.Text = ("Salir")
        btnContinuar.Text = CapaUtil.zClsString.PrimeraEnMayusculas("CONTINUAR")
        btnSalir.Text = ("Salir")
        Continuar1.Text = CapaUtil.zClsString.PrimeraEnMayusculas("CONTINUAR")
        Label1.Text = ("HA ENTRADO USTED EN BORRADORES. ESTA OPCIÓN SIRVE PARA BORRAR DATOS DE MANERA PERMANENTE, POR LO QUE SI NO ESTÁ SEGURO DE ELLO, SALGA DE AQUÍ.")
        Label10.Text = ("¡¡¡ ATENCIÓN !!!")
        Label11.Text = ("ESTE PROCESO BORRARÁ DATOS.")
        Label7.Text = ("¡¡¡ ATENCIÓN !!!   ¡¡¡ ATENCIÓN !!!   ¡¡¡ ATENCIÓN !!!")
        Label9.Text = ("HA ENTRADO USTED EN BORRADORES.")
        Salir1.Text = ("Salir")
    End Sub

    Private Sub FormBorradores_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Call PreavisoUno()
    End Sub

    Private Sub Preaviso()
        Panel2.Visible = True
    End Sub

    Private Sub SeleccionarTodo_Click(sender As Object, e As EventArgs) Handles SeleccionarTodo.Click
        ' This marks every table in Tablas, including any that are not in TablasActivas and so are
        ' not listed.
        For Each T In TablasBorrar.Conjunto.Tablas
            T.Marcado = True
        Next
        Call zActualizaVisualización()
    End Sub

    Private Sub DeseleccionarTodo_Click(sender As Object, e As EventArgs) Handles DeseleccionarTodo.Click
        For Each T In TablasBorrar.Conjunto.Tablas
            T.Marcado = False
        Next
        Call zActualizaVisualización()
    End Sub

    Private Sub Borrar_Click(sender As Object, e As EventArgs) Handles Borrar.Click
        Dim Resp As DialogResult
        CapaUtil.zInterCU.MessageBoxQuestion("¿DESEA BORRAR LOS DATOS MARCADOS?", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2, Resp)
        If Resp = DialogResult.Yes Then
            ' The form is disabled while the deletion runs. Refresh paints that disabled state
            ' before the call starts.
            Me.Enabled = False
            Me.Refresh()
            Dim _Mens As String = TablasBorrar.BorrarMarcados(0, 0, Date.MinValue, Date.MaxValue, 0, True)
            ' An empty string from BorrarMarcados means success. Any other text is shown as an
            ' error.
            If _Mens = "" Then CapaUtil.zInterCU.MessageBoxOk(("PROCESO CONCLUÍDO"), MessageBoxIcon.Information) Else CapaUtil.zInterCU.MessageBoxOk(_Mens, MessageBoxIcon.Error)
            ' This is set after BorrarMarcados returns, whether or not it returned a message.
            HeBorrado = True
            ' Enabled again first: Mono doesn't close a disabled form.
            Me.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub BotonCancelar_Click(sender As Object, e As EventArgs) Handles BotonCancelar.Click
        ' Cancelling records that no deletion happened. btnSalir and Salir1 close the form without
        ' touching HeBorrado.
        HeBorrado = False
        Me.Close()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnContinuar_Click(sender As Object, e As EventArgs) Handles btnContinuar.Click
        Panel2.Visible = False
        ' The action buttons are enabled here, only after both warnings have been passed.
        SeleccionarTodo.Enabled = True
        DeseleccionarTodo.Enabled = True
        Borrar.Enabled = True
        BotonCancelar.Enabled = True
    End Sub

    Private Sub Salir1_Click(sender As Object, e As EventArgs) Handles Salir1.Click
        Me.Close()
    End Sub

    Private Sub Continuar1_Click(sender As Object, e As EventArgs) Handles Continuar1.Click
        Panel4.Visible = False
        Call Preaviso()
    End Sub
End Class
