''' <summary>
''' Shows a list of photos as thumbnail tiles in the TablaFotos table and lets the user select one,
''' capture a new one, delete one, or view or edit it, then reports whether the dialog was
''' cancelled. Mostrar builds the tiles, snapshots each photo's editing state, shows the form, and
''' after MostrarFormulario returns, undoes the session on cancel by removing photos flagged as
''' created now and restoring each snapshot. Each tile's label holds its photo in Tag and each
''' picture box holds its label, so both click handlers resolve to the same photo. The current
''' selection lives in mFotoSeleccionada and mLabelSeleccionado, shared by the selection, delete and
''' view handlers.
''' </summary>
Public Class zFormFotosPanel
    Inherits FormBaseVisualConPie
    Private mCancelar As Boolean
    Private mLista As List(Of ClsFotografia)
    Private mRutaBusquedaInicial As String
    Private mColorNormal As Color = Color.LightGray
    Private mColorMarcado As Color = Color.SteelBlue
    Private mFotoSeleccionada As ClsFotografia = Nothing
    Private mLabelSeleccionado As Label
    Private mListaLabels As New List(Of Label)
    Private mPermitirEdicion As Boolean

    Public Sub New()
        Me.InitializeComponent()
        TraducirFormulario()
    End Sub

    ''' <summary>
    ''' Lista is changed in place: captures add to it and deletions either flag or remove entries,
    ''' so the caller sees the result through its own reference.
    ''' </summary>
    Public Sub Mostrar(Lista As List(Of ClsFotografia),
                       RutaBusquedaInicial As String,
                       ByRef Cancelar As Boolean,
                       Optional PermitirEdicion As Boolean = True)
        mLista = Lista
        mRutaBusquedaInicial = RutaBusquedaInicial
        mPermitirEdicion = PermitirEdicion
        btnCapturar.Visible = mPermitirEdicion
        btnBorrar.Visible = mPermitirEdicion
        btnCancelar.Visible = mPermitirEdicion
        ' Tiles are built before the snapshots are taken, so the snapshot includes any thumbnail
        ' loaded here.
        zImportaListaFotosPequenyas(Lista)
        For Each Foto In Lista
            Foto.ParamEdicionCopiar()
        Next
        zInterCU.MostrarFormulario(Me, Nothing)
        Cancelar = mCancelar
        ' Iterates over a copy because Lista.Remove inside a loop over Lista itself would break
        ' the enumeration.
        For Each Foto In Lista.ToArray
            If Cancelar Then
                If Foto.ParamEdicionCreadaAhora Then
                    Lista.Remove(Foto)
                End If
                Foto.ParamEdicionRestaurar()
            End If
        Next
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        mCancelar = True
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        mCancelar = False
        Me.Close()
    End Sub

    Private Sub btnCapturar_Click(sender As Object, e As EventArgs) Handles btnCapturar.Click
        Dim Foto As New ClsFotografia
        If Foto.CapturarImagen(mRutaBusquedaInicial, True, 0, 0, True) Then
            Foto.Creada = True
            mLista.Add(Foto)
            zImportaFotoPequenya(Foto)
        End If
    End Sub

    Private Sub zImportaListaFotosPequenyas(Lista As List(Of ClsFotografia))
        For Each Foto In Lista
            zImportaFotoPequenya(Foto)
        Next
    End Sub

    Private Sub zImportaFotoPequenya(Foto As ClsFotografia)
        Dim PanelFoto As New Panel
        Dim FotoBox As New PictureBox
        Dim TextoSerial As New Label
        ' Photos flagged as deleted get no tile, so a flagged photo stays in the list but cannot
        ' be seen or selected.
        If Foto.Borrada Then Exit Sub
        If Foto.ImagenPeque Is Nothing Then Foto.ImportarThumbnail()

        TextoSerial.AutoSize = False
        TextoSerial.TextAlign = ContentAlignment.BottomCenter
        TextoSerial.BackColor = mColorNormal
        TextoSerial.Text = Foto.Fecha.ToShortDateString
        TextoSerial.Dock = DockStyle.Fill
        TextoSerial.Tag = Foto
        TextoSerial.BorderStyle = BorderStyle.FixedSingle
        TextoSerial.Visible = True
        ' mListaLabels is the only registry of tile labels, used to reset their colours when the
        ' selection changes.
        mListaLabels.Add(TextoSerial)

        FotoBox.SizeMode = PictureBoxSizeMode.AutoSize
        FotoBox.Width = ClsFotografia.TamThumb.Width
        FotoBox.Height = ClsFotografia.TamThumb.Height
        FotoBox.Image = Foto.ImagenPeque
        FotoBox.Tag = TextoSerial
        FotoBox.Visible = True
        AddHandler TextoSerial.Click, AddressOf zEventoFotoPie_Click
        AddHandler FotoBox.Click, AddressOf zEventoFotoImagen_Click

        PanelFoto.Dock = DockStyle.Fill
        PanelFoto.Controls.Add(FotoBox)
        PanelFoto.Controls.Add(TextoSerial)
        TablaFotos.Controls.Add(PanelFoto)

        FotoBox.Top = 5
        ' Centres the thumbnail horizontally, for example a 120-wide panel and a 100-wide image
        ' give Left = 10, with integer division dropping odd pixels.
        FotoBox.Left = (PanelFoto.Width - FotoBox.Width) \ 2
    End Sub

    ''' <summary>
    ''' Clears both selection fields and resets every label except Le, which keeps its colour so the
    ''' caller can toggle it; passing Nothing resets all labels.
    ''' </summary>
    Private Sub zDeseleccionaTodoExcepto(Le As Label)
        Dim Le0 As Label
        mFotoSeleccionada = Nothing
        mLabelSeleccionado = Nothing
        For Each Le0 In mListaLabels
            If Not Le0 Is Le Then
                Le0.BackColor = mColorNormal
            End If
        Next
    End Sub

    Private Sub zEventoFotoPie_Click(sender As Object, e As EventArgs)
        Dim Le As Label
        Le = CType(sender, Label)
        zDeseleccionaTodoExcepto(Le)
        ' A label still in the normal colour becomes selected; one already marked is unmarked
        ' instead, and the selection stays empty because it was just cleared.
        If Le.BackColor = mColorNormal Then
            mFotoSeleccionada = CType(Le.Tag, ClsFotografia)
            mLabelSeleccionado = Le
            Le.BackColor = mColorMarcado
        Else
            Le.BackColor = mColorNormal
        End If
    End Sub

    Private Sub zEventoFotoImagen_Click(sender As Object, e As EventArgs)
        Dim FotoBox As PictureBox
        FotoBox = CType(sender, PictureBox)
        ' Passes the tile's label as sender, so clicking the image behaves the same as clicking
        ' its caption.
        zEventoFotoPie_Click(FotoBox.Tag, Nothing)
    End Sub

    Private Sub cmdBorrar_Click(sender As Object, e As EventArgs) Handles btnBorrar.Click
        If mFotoSeleccionada Is Nothing OrElse mLabelSeleccionado Is Nothing Then Exit Sub
        ' Photos that existed before the dialog are only flagged as deleted so a cancel can
        ' restore them, while photos added in this session are dropped from the list.
        If Not mFotoSeleccionada.ParamEdicionCreadaAhora Then
            mFotoSeleccionada.Borrada = True
        Else
            mLista.Remove(mFotoSeleccionada)
        End If
        mListaLabels.Remove(mLabelSeleccionado)
        ' Removes the whole tile, which is the panel holding the selected label.
        TablaFotos.Controls.Remove(mLabelSeleccionado.Parent)
        zDeseleccionaTodoExcepto(Nothing)
    End Sub

    Private Sub cmdVer_Click(sender As Object, e As EventArgs) Handles cmdVer.Click
        If mFotoSeleccionada Is Nothing OrElse mLabelSeleccionado Is Nothing Then Exit Sub
        If mPermitirEdicion Then
            mFotoSeleccionada.EditarImagen()
            ' Refreshes the caption because editing may change the photo's date.
            mLabelSeleccionado.Text = mFotoSeleccionada.Fecha.ToShortDateString
        Else
            mFotoSeleccionada.ConsultarImagen()
        End If
    End Sub

#Region "Traducción del formulario"

    Protected Sub TraducirFormulario()
        'LLAMADA A FUNCION DE TRADUCCION
        Me.Text = Traducs.Traducs.Traduc(7254)
        btnAceptar.Text = Traducs.Traducs.Traduc(575).ToUpper
        btnCapturar.Text = Traducs.Traducs.Traduc(2411).ToUpper
        btnBorrar.Text = Traducs.Traducs.Traduc(876).ToUpper
        btnCancelar.Text = Traducs.Traducs.Traduc(577).ToUpper
        cmdVer.Text = Traducs.Traducs.Traduc(7255).ToUpper
    End Sub

#End Region

End Class
