''' <summary>
''' Lets the user choose a default company from a grid, or remove the default, and tells the caller
''' whether either action was saved. Seleccionar configures the grid and loads the company rows into
''' Empresas. It then sets the active-company label and shows the form. Once
''' zInterCU.MostrarFormulario returns, it copies BotonAceptar into HeAceptado. Only the accept and
''' no-multicompany handlers set that flag to True, and only after their zClsMultiempresa call
''' returns an empty string.
''' </summary>
Public Class FormMultiempresaSeleccion
    Private Foco As zClsFoco = New zClsFoco
    ''' <summary>
    ''' Defaults to False, so closing the form any other way reports that nothing was accepted.
    ''' </summary>
    Private BotonAceptar As boolean


    Private WithEvents Empresas As DsMultiempresa.EmpresasDataTable

    Public sub new()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        TraducirFormulario()
        TraducirFlex()

    End Sub

Public Sub Seleccionar(ByRef HeAceptado As Boolean)
    ' Empresas must be assigned before recuperar_fichero_empresas fills it, and before
    ' btnAceptar_Click saves from it.
    Empresas = DsMultiempresa.Empresas 
    Foco.AddGrid(UG, zModTipos.TipoRes.GridNoEditable)
    Foco.AddGridR(UG, "Codigo", zModTipos.TipoRes.Numerico6)
    Foco.AddGridR(UG, "Descripcion")
    Foco.AsignarFiltrosEdicion(Me)
    Foco.AsignarModoEdicion(zModTipos.TipoModoMto.xLibre, True)
    UG.DisplayLayout.Bands(0).Override.CellClickAction =  Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText

    zClsMultiempresa.recuperar_fichero_empresas(Empresas)
    ' With a non-empty description, format text 9848 receives the company id and description;
    ' otherwise text 9850 is shown unformatted.
    If Not zClsAplicacion.CadenaEmpresaDescripcion = "" Then
        lblEmpresaActiva.Text = String.Format(Traducs.Traduc(9848),
                                              zClsAplicacion.CadenaEmpresaId,
                                              zClsAplicacion.CadenaEmpresaDescripcion)
    Else
        lblEmpresaActiva.Text = String.Format(Traducs.Traduc(9850))
    End If
    zInterCU.MostrarFormulario(Me)
    HeAceptado = BotonAceptar
End Sub

    Private Sub Ayuda_Click(sender As Object, e As EventArgs) Handles Ayuda.Click
        zClsAyuda.Mostrar(958)
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        BotonAceptar = false
        Close
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
    Dim res as String
    Dim exp As DsMultiempresa.EmpresasRow
        exp= UG.DataRowActivo
        ' Rejects a missing active row or a non-positive code, so a row with code 0 shows an error
        ' and the form stays open.
        If exp Is nothing OrElse exp.Codigo <= 0 Then
            zInterCU.MessageBoxOk(Traducs.Traduc(9993),MessageBoxIcon.Error )
        Else
            ' Any answer other than No proceeds with the save.
            If zInterCU.MessageBoxQuestion(Traducs.Traduc(10010)) <> DialogResult.No Then

                res = zClsMultiempresa.grabar_empresaXdefecto(Empresas, exp.Codigo.ToString)
                ' A non-empty result is an error text; the form stays open and BotonAceptar keeps
                ' its previous value.
                If Not res = "" Then
                    zInterCU.MessageBoxOk(Traducs.Traduc(9871) &" "& res, MessageBoxIcon.Error)
                    Exit sub
                End If
                BotonAceptar = true
                Close
            End If
        End If
    End Sub


    Private Sub btnSinMultiempresa_Click(sender As Object, e As EventArgs) Handles btnSinMultiempresa.Click
        Dim res As String
        ' Any answer other than No proceeds with removing the default; a non-empty result is
        ' handled the same way as in btnAceptar_Click.
        If zInterCU.MessageBoxQuestion(Traducs.Traduc(10011)) <> DialogResult.No Then
            res = zClsMultiempresa.borrar_empresaXdefecto() 

            If Not res = "" Then
                zInterCU.MessageBoxOk(Traducs.Traduc(10014) & " " & res, MessageBoxIcon.Error)
                Exit sub
            End If
            BotonAceptar = true
            Close
        End If

    End Sub

    ' Traducs ' traducir:  controles del formulari que no passin pel foc
    Protected Overridable Sub TraducirFormulario()
        btnAceptar.Text = Traducs.Traduc(575).ToUpper
        Ayuda.Text = Traducs.Traduc(583).ToUpper
        btnCancelar.Text = Traducs.Traduc(577).ToUpper
        lblEmpresaActiva.Text = Traducs.Traduc(5297)
        Text = Traducs.Traduc(9977).ToUpper
        btnSinMultiempresa.Text = Traducs.Traduc(10002).ToUpper
    End Sub

    ''' <summary>
    ''' Runs from the constructor, so band 0 must already contain the Codigo and Descripcion
    ''' columns.
    ''' </summary>
    Private Sub TraducirFlex()
        With UG.DisplayLayout.Bands(0)
            .Columns("Codigo").Header.Caption = Traducs.Traduc(3428) '  Cod. Empresa
            .Columns("Descripcion").Header.Caption = Traducs.Traduc(51)
        End With
    End Sub


End Class
