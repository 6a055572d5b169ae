''' <summary>
''' Opens forms behind a modal check and a permission check, and ties the hiding of the
''' application's forms to the minimizing of chosen forms. Mostrar shows a form through zInterCU
''' only when PuedoEjecutarModal allows it and, unless ControlAcceso is False, permission is
''' granted. When BloquearMinimizadoApp is False, HacerFormularioSuperMinimizable hooks Resize on a
''' form; otherwise it removes that form's minimize box. Minimizing a hooked form hides every
''' visible, non-minimized open form on this thread and stores it in FormsRestauracion, and any
''' other resize shows the stored forms again and clears the list. FormsRestEnProceso blocks
''' re-entry, since hiding, showing and DoEvents can raise Resize again.
''' </summary>
Public Class zForm
    Private Shared FormsRestauracion As New List(Of Form)
    Private Shared FormsRestEnProceso As Boolean

    Public Shared Sub Mostrar(ByVal Frm As Form, Optional ByVal ControlAcceso As Boolean = True, Optional ByVal FormPadre As Form = Nothing)
        If zClsOpcionesMenuGeneral.PuedoEjecutarModal(True) Then
            If Not ControlAcceso OrElse zClsOpcionesMenuGeneral.TengoPermisoParaEntrarAlFormulario(Frm, True) Then
                zInterCU.MostrarFormulario(Frm, FormPadre)
            End If
        End If
    End Sub

    Public Shared BloquearMinimizadoApp As Boolean

    Public Shared Sub HacerFormularioSuperMinimizable(ByVal f As Form)
        If BloquearMinimizadoApp Then
            f.MinimizeBox = False
        Else
            AddHandler f.Resize, AddressOf Evento_Resize
        End If
    End Sub

    Private Shared Sub Evento_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not FormsRestEnProceso Then
            FormsRestEnProceso = True

            If CType(sender, Form).WindowState = FormWindowState.Minimized Then
                FormsAppOcultar()
            Else
                FormsAppRestaurar()
            End If
            FormsRestEnProceso = False
        End If
    End Sub

    Private Shared Sub FormsAppOcultar()
        Dim c As FormCollection = Application.OpenForms

        If Not BloquearMinimizadoApp Then
            Dim ulti As Integer = c.Count - 1
            FormsRestauracion.Clear()

            For n As Integer = ulti To 0 Step -1
                Dim s As Form = c(n)
                If s.WindowState <> FormWindowState.Minimized Then
                    If s.Visible AndAlso Not s.InvokeRequired Then FormsRestauracion.Add(s)
                    If s.Visible AndAlso Not s.InvokeRequired Then
                        Try
                            s.Visible = False
                        Catch ex As Exception
                        End Try
                    End If
                    Application.DoEvents()
                End If
            Next
        End If
    End Sub

    Private Shared Sub FormsAppRestaurar()
        If FormsRestauracion IsNot Nothing AndAlso FormsRestauracion.Count > 0 Then
            For Each f As Form In FormsRestauracion
                If f IsNot Nothing AndAlso Not f.InvokeRequired Then

                    Try
                        f.Visible = True
                    Catch ex As Exception
                    End Try

                    Application.DoEvents()
                End If
            Next
            FormsRestauracion.Clear()
        End If
    End Sub

End Class
