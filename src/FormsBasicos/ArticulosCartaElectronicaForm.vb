' Edits article records bound through ArticuloBindingSource. On load the search button is wired
' and the allergen checkbox is disabled. Toolbar events create, save and delete records, and two
' buttons clear or assign the image path. A save commits pending edits while the comments grid is
' read-only and reports its result in eGuardadoOK. A delete needs the article code typed back and
' a second Yes before a stored procedure runs.
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports CapaUtil
Imports Traducs
Imports CapaDatosProcesos
Imports CapaDatos_Stocks

Partial Public Class ArticulosCartaElectronicaForm

#Region "Load form"
    Private Sub FormArticulosCartaElectronica_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The search button is given the Articulo and Descripcion controls, the Articulos table
        ' and its comma-separated column list.
        Call Me.CodigoBuscar.ParametrosBotonBuscar(Me.Articulo, Me.Descripcion, "Articulos", "Articulo,Descripcion")


        Articulo_Con_Alergias.Enabled = False
    End Sub
#End Region
#Region "Botonera"

    ''' <summary>
    ''' The allergen flag is cleared and locked before AddNew, so each new row starts unchecked.
    ''' </summary>
    Private Sub FormArticulosCartaElectronica_BotonNuevoRegistro() Handles Me.BotonNuevoRegistro
        Call Me.ReportarFoco()

        Articulo_Con_Alergias.Checked = False
        Articulo_Con_Alergias.Enabled = False

        ArticuloBindingSource.AddNew()

    End Sub

    Private Sub FormArticulosCartaElectronica_BotonActualizarDatos() Handles Me.cfg_AntesDeGrabarRegistro

        ' The grid modes are bit flags combined with Or, so delete, update and insert are all
        ' enabled on the allergens grid.
        AllergensGrid.eMantenimientoTabla = clases.mantenimientoGrid.Borrando Or clases.mantenimientoGrid.Actualizar Or clases.mantenimientoGrid.Insertar

        ' eGuardadoOK starts True and is set False only in the Catch, so any exception from
        ' EndEdit or Validate marks the save as failed.
        eGuardadoOK = True
        Call Me.CommentsGrid.GridSoloLectura()
        Try
            ' EndEdit runs both before and after Validate, so values committed during control
            ' validation also reach the current row.
            Me.ArticuloBindingSource.EndEdit()
            Me.Validate()
            Me.ArticuloBindingSource.EndEdit()



            Call Me.CommentsGrid.GridEditable()


        Catch ex As Exception
            ' The comments grid is made editable again on the failure path as well as on success.
            Call Me.CommentsGrid.GridEditable()
            MessageBox.Show(ex.Message)
            eGuardadoOK = False
        End Try

    End Sub

    Private Sub FormArticulosCartaElectronica_BotonBorrarRegistro() Handles Me.cfg_AntesDeBorrarRegistro
        Dim Opc As String
        Call Me.ReportarFoco()

        Opc = InputBox("No podrá recuperar los datos en el futuro." & vbNewLine & "Confirme el código de artículo.", "Cuidado. Va a borrar definitivamente el artículo y si good no podrá recuperarlo en el futuro.")

        ' Deletion goes ahead only when the typed text equals the current Articulo value exactly,
        ' as a string comparison.
        If Opc = Me.Articulo.Value.ToString Then



            ' Constraints stay off for the delete and are turned back on after the Try, because
            ' the Catch handles every exception.
            DsetComunicaciones.EnforceConstraints = False
            Dim delCMD As New SqlCommand("BorrarArticulos_CartaElectronica", cnCapaDatos.SQLClientConection)
            delCMD.CommandType = CommandType.StoredProcedure
            delCMD.Parameters.Add(New SqlParameter("@Articulo", Articulo.Value.ToString))

            Try
                ' If the connection does not open, nothing is deleted and no message is shown.
                If cnCapaDatos.cnAbrir() Then

                    If MessageBox.Show( _
                    "¿Confirma el borrado definitivo del artículo " & _
                    CStr(ArticuloBindingSource.Current("Articulo")) & _
                    " . " & _
                    CStr(ArticuloBindingSource.Current("Descripcion")) & _
                    " ?" & vbNewLine & _
                    "Una vez borrado no podrá recuperar sus profiles de cocina, sus menús, sus productos relacionados, sus comentarios ,su historial de ventas ect.Es conveniente pensar si hay alternativa antes de borrar." _
                    , "Confirma el borrado del registro", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2) _
                    = Windows.Forms.DialogResult.Yes Then
                        Dim count
                        count = delCMD.ExecuteNonQuery
                    End If

                End If
            Catch ex As Exception
                ' The message caption is the name of the method in the exception's top stack
                ' frame.
                MessageBox.Show(ex.Message, New StackTrace(ex, True).GetFrame(0).GetMethod().Name)
            Finally
                cnCapaDatos.cnCerrar()
            End Try

            DsetComunicaciones.EnforceConstraints = True

        Else
            MessageBox.Show("No ha confirmado el borrado del artículo " & Opc & ". Si da a borrar de nuevo en el aspa de la ventana de avisos para cancelar el proceso", "Cancelando el borrado del artículo", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        End If

    End Sub

#End Region

#Region "Foto"

    '****************************************************************************
    ' Mantenimiento del dibujo
    '****************************************************************************

#Region "Botones de la foto"
    Private Sub ClearImageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearImageButton.Click

        ' Focus leaves the image controls before both the stored path and the shown text are
        ' cleared, and EndEdit then commits the empty path to the row.
        Me.Label3.Focus()
        Me.Ruta_Grafico.RutaImagen = ""
        Me.Ruta_Grafico.Text = ""
        Me.ArticuloBindingSource.EndEdit()
    End Sub

    Private Sub AssignImageButton_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles AssignImageButton.Click

        ' Picking the image is left to Graficos.InicializarFoto, which receives the Ruta_Grafico
        ' control to act on.
        Dim ObjGrafico As New CapaUtil.Graficos
        ObjGrafico.InicializarFoto(Me.Ruta_Grafico)

    End Sub

#End Region

#End Region


End Class
