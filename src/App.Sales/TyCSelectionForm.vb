Imports CapaRecursos
Imports CapaDatos.DsParametrosTpv
Imports Traducs.Traducs
Imports CapaUtil
Imports CapaUtil.zInterCU
Imports CapaUtil.zQuery
Imports CapaDatos
Imports FormsBackOffice

Public Class TyCSelectionForm
    Private oTalla As CapaUtil.ModTiposTpv.TallaColorCopa
    Private mPulsadoAlguiBoton As Boolean
    Private mTablaLineas As Tpv_ArticulosTyCDataTable
    Private ActivarTalla As Boolean
    Private ActivarColor As Boolean
    Private ActivarCopa As Boolean
    Private ActivarArticulo As Boolean
    Private ComentarioTalla As String
    Private ComentarioColor As String
    Private ComentarioCopa As String
    Private oPerfil As DsPerfilesTpv.Tpv_ArticulosPerfilRow
    Private mTablaLineasTY As Tpv_ArticulosTyCDataTable
    Private mFila As Tpv_ArticulosRow

    ''' <summary>
    ''' Shows one panel per size, colour or cup group found in mTablaLineas and narrows the form
    ''' when fewer are found. Returns False after a warning when there is none.
    ''' </summary>
    Private Function CargarTallaColorCopa() As Boolean
        Dim NumReg As Integer = 0

        'Cargamos la Talla
        ActivarTalla = False
        ComentarioTalla = ""
        ' Only the first row of each NumD group is read, and its flag and name stand for the whole
        ' group.
        For Each odrFila As Tpv_ArticulosTyCRow In mTablaLineas.Select("NumD = 1")
            ' NumReg counts groups with at least one row whose Activar flag is set.
            If odrFila.Activar_DefinicionTyC_1 Then NumReg = NumReg + 1
            ActivarTalla = odrFila.Activar_DefinicionTyC_1
            ComentarioTalla = odrFila.Nombre_DefinicionTyC_1
            Exit For
        Next
        'Cargamos el Color
        ActivarColor = False
        ComentarioColor = ""
        For Each odrFila As Tpv_ArticulosTyCRow In mTablaLineas.Select("NumD = 2")
            If odrFila.Activar_DefinicionTyC_2 Then NumReg = NumReg + 1
            ActivarColor = odrFila.Activar_DefinicionTyC_2
            ComentarioColor = odrFila.Nombre_DefinicionTyC_2
            Exit For
        Next
        'Cargamos la Copa
        ActivarCopa = False
        ComentarioCopa = ""
        For Each odrFila As Tpv_ArticulosTyCRow In mTablaLineas.Select("NumD = 3")
            If odrFila.Activar_DefinicionTyC_3 Then NumReg = NumReg + 1
            ActivarCopa = odrFila.Activar_DefinicionTyC_3
            ComentarioCopa = odrFila.Nombre_DefinicionTyC_3
            Exit For
        Next
        'Activamos los paneles asociados a las tallas/colores/copas a mostrar
        SizePanel.Visible = ActivarTalla
        ColorPanel.Visible = ActivarColor
        CupPanel.Visible = ActivarCopa
        'Asignamos los nombre de cada uno de ellos
        SizeLabel.Text = ComentarioTalla
        ColorLabel.Text = ComentarioColor
        CupLabel.Text = ComentarioCopa
        'Dependiendo del numero de elementos (tienen que ser como maximo 3 y minimo 1, pq en 
        'caso de no ser articulo TyC empresarial deberia de estar desactivado y no llegar aqui) 
        'modificamos el ancho del formulario y la posicion de cada uno de los paneles
        Select Case NumReg
            Case Is <= 0
                'Seguridad...signfica que no existe este articulo en la tabla DefinicionTyC_Id
                'de los articulos TyC para la empresa seleccionada
                zInterCU.MessageBoxOk(Traduc(3971), MessageBoxIcon.Hand, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                ' Form width and button positions stay as designed on this path.
                Return False
            ' With ProporcionWidth 1 and the designed layout, Dif is 796 - 262 - 180 = 354. The
            ' form loses 354 pixels and moves 177 right to keep its centre, and the kept panel
            ' gets the 180 back.
            Case 1
                'Es decir, solo hay uno de ellos accesible
                Dim Dif As Integer = CupPanel.Right - SizePanel.Right - CInt(180 * ClsAutoScale.ProporcionWidth())
                'Quitamos el hueco de los paneles no usados
                Me.Width = Me.Width - Dif
                Me.Left = Me.Left + CInt(Dif / 2)
                'Estiramos el panel de activo para que ocupe el hueco del panel fantasma
                If ActivarTalla Then
                    SizePanel.Width = SizePanel.Width + CInt(180 * ClsAutoScale.ProporcionWidth())
                    SizeLabel.Width = SizeLabel.Width + CInt(180 * ClsAutoScale.ProporcionWidth())
                    ' The grid moves 50 and widens 80, and the scroll panel moves 130, so the
                    ' 12-pixel gap between them is kept.
                    Grid1.Width = Grid1.Width + CInt(80 * ClsAutoScale.ProporcionWidth())
                    Grid1.DisplayLayout.Bands(0).Columns("Descripcion").Width = Grid1.DisplayLayout.Bands(0).Columns("Descripcion").Width + CInt(80 * ClsAutoScale.ProporcionWidth())
                    Grid1.Left = Grid1.Left + CInt(50 * ClsAutoScale.ProporcionWidth())
                    SizeScrollPanel.Left = SizeScrollPanel.Left + CInt(130 * ClsAutoScale.ProporcionWidth())
                ElseIf ActivarColor Then
                    ColorPanel.Left = SizePanel.Left
                    ColorPanel.Width = ColorPanel.Width + CInt(180 * ClsAutoScale.ProporcionWidth())
                    ColorLabel.Width = ColorLabel.Width + CInt(180 * ClsAutoScale.ProporcionWidth())
                    Grid2.Width = Grid2.Width + CInt(80 * ClsAutoScale.ProporcionWidth())
                    Grid2.DisplayLayout.Bands(0).Columns("Descripcion").Width = Grid2.DisplayLayout.Bands(0).Columns("Descripcion").Width + CInt(80 * ClsAutoScale.ProporcionWidth())
                    Grid2.Left = Grid2.Left + CInt(50 * ClsAutoScale.ProporcionWidth())
                    ColorScrollPanel.Left = ColorScrollPanel.Left + CInt(130 * ClsAutoScale.ProporcionWidth())
                ElseIf ActivarCopa Then
                    CupPanel.Left = SizePanel.Left
                    CupPanel.Width = CupPanel.Width + CInt(180 * ClsAutoScale.ProporcionWidth())
                    CupLabel.Width = CupLabel.Width + CInt(180 * ClsAutoScale.ProporcionWidth())
                    Grid3.Width = Grid3.Width + CInt(80 * ClsAutoScale.ProporcionWidth())
                    Grid3.DisplayLayout.Bands(0).Columns("Descripcion").Width = Grid3.DisplayLayout.Bands(0).Columns("Descripcion").Width + CInt(80 * ClsAutoScale.ProporcionWidth())
                    Grid3.Left = Grid3.Left + CInt(50 * ClsAutoScale.ProporcionWidth())
                    CupScrollPanel.Left = CupScrollPanel.Left + CInt(130 * ClsAutoScale.ProporcionWidth())
                End If
            ' With the designed layout, Dif is 796 - 529 = 267, one panel plus its gap. The shown
            ' panels shift left to close the hole, and nothing moves when only the cup is hidden.
            Case 2
                Dim Dif As Integer = CupPanel.Right - ColorPanel.Right
                'Quitamos el hueco de los paneles no usados
                Me.Width = Me.Width - Dif
                Me.Left = Me.Left + CInt(Dif / 2)
                'Estiramos el panel de activo para que ocupe el hueco del panel fantasma
                If Not ActivarTalla Then
                    CupPanel.Left = ColorPanel.Left
                    ColorPanel.Left = SizePanel.Left
                ElseIf Not ActivarColor Then
                    CupPanel.Left = ColorPanel.Left
                End If
        End Select
        'Centramos los botones
        DismissButton.Left = ButtonsPanel.Width / 4 - DismissButton.Width / 2
        ' ButtonsPanel is anchored left and right, so it has already shrunk with the form. The
        ' buttons centre on its quarter and three-quarter points, which are 195.5 and 586.5 for
        ' the designed 782.
        ConfirmButton.Left = 3 * ButtonsPanel.Width / 4 - ConfirmButton.Width / 2
        Return True
    End Function
End Class
