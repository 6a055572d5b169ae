''' <summary>
''' Lets the user pick one company from the list loaded into the Empresas table and hands the choice
''' back to the caller. Seleccionar sets up the non-editable grid, fills the table, shows the form
''' through zInterCU.MostrarFormulario, and then copies the fields set by the button handlers into
''' its ByRef arguments. The accept handler stores the active row's code and description and sets
''' BotonAceptar, while cancel only clears the flag.
''' </summary>
Public Class FormMultiempresaLectura

    Private Foco As New zClsFoco
    ''' <summary>
    ''' Only the accept handler sets this True, so closing the form any other way reports not
    ''' accepted.
    ''' </summary>
    Private BotonAceptar As Boolean
    Private xcodigo As Integer
    Private xdesc As String
    Private WithEvents Empresas As DsMultiempresa.EmpresasDataTable

    Public Sub New()
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        TraducirFormulario()
    End Sub

    Public Sub Seleccionar(ByRef CodEmp As Integer, ByRef desc As String, ByRef HeAceptado As Boolean)

        Empresas = Me.DsMultiempresa.Empresas

        '---------------- definir el foco ----------------------
        'fichas, tabs, datagrid
        Me.Foco.AddGrid(Me.UG, zModTipos.TipoRes.GridNoEditable, Nothing)
        Me.Foco.AddGridR(Me.UG, "Codigo", zModTipos.TipoRes.Numerico6, Nothing, Nothing)
        Me.Foco.AddGridR(Me.UG, "Descripcion", zModTipos.TipoRes.Ninguna, "", Nothing)

        Me.Foco.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        Me.Foco.AsignarModoEdicion(zModTipos.TipoModoMto.xLibre, True)
        ' Clicking a cell selects the whole row instead of entering the cell.
        Me.UG.DisplayLayout.Bands(0).Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect

        'SACO LAS EMPRESAS A UN DATASET
        zClsMultiempresa.recuperar_fichero_empresas(Empresas)

        ' With a non-empty description the label shows the active company's id and description,
        ' otherwise the alternative message.
        If zClsAplicacion.CadenaEmpresaDescripcion() <> "" Then
            Me.lblEmpresaActiva.Text = String.Format(Traducs.Traducs.Traduc(9848), zClsAplicacion.CadenaEmpresaId(), zClsAplicacion.CadenaEmpresaDescripcion())
        Else
            Me.lblEmpresaActiva.Text = String.Format(Traducs.Traducs.Traduc(9850))
        End If

        zInterCU.MostrarFormulario(Me, Nothing)

        ' On a fresh instance closed without a valid acceptance, these stay at their defaults:
        ' False, 0 and Nothing.
        HeAceptado = Me.BotonAceptar
        CodEmp = Me.xcodigo
        desc = Me.xdesc

    End Sub

    Private Sub Ayuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ayuda.Click

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.BotonAceptar = False
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        Dim RasEmp As DsMultiempresa.EmpresasRow

        RasEmp = Me.UG.DataRowActivo()

        ' A missing row or a code of zero or less, for example 0, shows a stop message and leaves
        ' the form open.
        If RasEmp Is Nothing OrElse RasEmp.Codigo <= 0 Then
            zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(9993), MessageBoxIcon.Stop, zMsgBox.EstiloBasico.Medio, 0, False)
        Else
            Me.xcodigo = RasEmp.Codigo
            Me.xdesc = RasEmp.Descripcion
            Me.BotonAceptar = True
            Me.Close()
        End If

    End Sub

    Protected Overridable Sub TraducirFormulario()
        Me.btnAceptar.Text = Traducs.Traducs.Traduc(575).ToUpper()
        Me.Ayuda.Text = Traducs.Traducs.Traduc(583).ToUpper()
        Me.btnCancelar.Text = Traducs.Traducs.Traduc(577).ToUpper()
        ' This text is temporary, because Seleccionar replaces it before the form is shown.
        Me.lblEmpresaActiva.Text = Traducs.Traducs.Traduc(5297)

        Me.Text = Traducs.Traducs.Traduc(9977).ToUpper()
    End Sub

End Class
