' Shows a photo with its comment and date and can let the user edit them, writing the edits back
' to the ClsFotografia only when accepted. Mostrar sets up the controls from ModoConsulta
' (read-only) and VerInfo (hide the metadata) and shows the form. After that call returns, it
' copies the comment and date into Foto if both mAceptar and mEditar are set. The date and text
' buttons hand off to zInterCU's date picker and touch keyboard. Each field is updated only when
' that helper's flag comes back False.
Imports Traducs.Traducs

Public Class zFormFotosEditar

    Private mAceptar As Boolean
    Private mEditar As Boolean

    Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Traduccion de los controles del formulario
        TraducirFormulario()


    End Sub

    Public Function Mostrar(ByVal Foto As ClsFotografia, Optional ModoConsulta As Boolean = False, Optional VerInfo As Boolean = True) As Boolean


        PictureBox1.Image = Foto.Imagen

        ' In consultation mode the cancel button is hidden, so Aceptar is the only button left to
        ' close the form.
        If ModoConsulta Then
            txtComentario.ReadOnly = True
            btnCancelar.Visible = False
            EditarTexto.Visible = False
            BuscarFecha.Visible = False
        End If

        If VerInfo Then
            txtComentario.Text = Foto.Comentario
            LabelFecha.Value = Foto.Fecha
        Else
            txtComentario.Visible = False
            LabelFecha.Visible = False
            BuscarFecha.Visible = False
            EditarTexto.Visible = False
        End If

        ' Example: with VerInfo=True and ModoConsulta=True, mEditar becomes False, so even an
        ' accepted dialog leaves Foto unchanged.
        If VerInfo = True AndAlso ModoConsulta = False Then
            mEditar = True
        Else
            mEditar = False
        End If

        zInterCU.MostrarFormulario(Me, Nothing)

        ' Requiring mEditar stops hidden or read-only fields from overwriting the photo's comment
        ' and date.
        If mAceptar AndAlso mEditar Then
            Foto.Comentario = txtComentario.Text
            Foto.Fecha = LabelFecha.ValueDateTime
        End If
        ' mAceptar is False unless Aceptar was pressed, so closing the window without either
        ' button on a fresh form returns False.
        Return mAceptar
    End Function

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click

        mAceptar = True
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click

        mAceptar = False
        Me.Close()
    End Sub

    Private Sub BuscarFecha_Click(sender As Object, e As EventArgs) Handles BuscarFecha.Click
        Dim mterminar As Boolean
        Dim mfecha As Date
        ' The picker opens on the date currently shown, so abandoning it leaves that date
        ' unchanged.
        mfecha = CDate(LabelFecha.Value)
        zInterCU.PedirFecha(mterminar, mfecha, Nothing, Nothing, "")
        If Not mterminar = True Then
            LabelFecha.Value = mfecha
        End If
    End Sub
    Private Sub EditarTexto_Click(sender As Object, e As EventArgs) Handles EditarTexto.Click
        Dim mterminar As Boolean
        Dim mtexto As String = txtComentario.Text
        zInterCU.TecladoTactil(mtexto, mterminar, Traduc(7253), ChrW(0))
        If mterminar = False Then
            txtComentario.Text = mtexto
        End If
    End Sub

    '****************   TRADUCCION DEL FORMULARIO **********************
    Protected Sub TraducirFormulario()

        Me.EditarTexto.Text = zClsString.PrimeraEnMayusculas(Traduc(7251))
        Me.btnAceptar.Text = Traduc(575).ToUpper
        Me.btnCancelar.Text = Traduc(577).ToUpper
        Me.Text = Traduc(7252)




    End Sub


End Class
