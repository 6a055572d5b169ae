' Wraps the application's user-facing windows in shared helpers: a modal form display that picks
' an owner window, message boxes, input screens for dates, numbers, phone numbers, passwords and
' text, and an empty-table check. Both MessageBoxOk overloads and both MessageBoxQuestion
' overloads end in MessageBoxRENVEREL, which fills a blank caption and builds an EstiloMsgBox
' before calling MostrarMensaje. Each input helper creates its form in a Using block, lets the
' form's selection method fill the ByRef results, and disposes the form afterwards.
' ComprobarDatosMsgBox builds on ComprobarDatos by adding a translated warning.
Imports CapaUtil.zMsgBox

Public Class zInterCU

#Region " PINTAR "

    ''' <summary>
    ''' Shows Frm modally; when no owner is passed, it scans the open forms for one, then after the
    ''' dialog closes it brings the owner back to the front.
    ''' </summary>
    Public Shared Sub MostrarFormulario(ByVal Frm As System.Windows.Forms.Form, Optional ByVal FrmPadre As System.Windows.Forms.IWin32Window = Nothing)
        ' Lets pending window messages run before the open-forms list is read.
        Application.DoEvents()
        If FrmPadre Is Nothing Then

            'Recuperar una ventana abierta
            Try
                Dim Pos As Integer
                ' Later matches overwrite earlier ones, so the owner is the last qualifying form.
                ' Example: with [Main, visible SplashScrn, visible modal dialog] open, Main is
                ' taken at index 0, SplashScrn replaces it, and the modal dialog wins.
                For Pos = 0 To Application.OpenForms.Count - 1
                    Dim FrmAbierto As Form = Application.OpenForms.Item(Pos)
                    If FrmAbierto IsNot Frm Then
                        ' A non-modal form after index 0 qualifies only if it is a visible
                        ' SplashScrn. The first open form, or any modal form, qualifies when it is
                        ' visible and needs no Invoke from this thread.
                        If Pos > 0 AndAlso Not FrmAbierto.Modal Then
                            If FrmAbierto.Name = "SplashScrn" AndAlso FrmAbierto.Visible Then
                                FrmPadre = FrmAbierto
                            End If

                        ElseIf Not FrmAbierto.InvokeRequired AndAlso FrmAbierto.Visible Then
                            FrmPadre = FrmAbierto
                        End If
                    End If
                Next
            Catch ex As Exception

            End Try
        End If
        ' A disposed form cannot be shown again, so the whole display step is skipped.
        If Not Frm.IsDisposed Then
            Frm.BringToFront()

            'Mostrar Formulario
            ' A dialog hidden with Hide() ends with a result, so the other windows take clicks again (as on .NET; Mono enables them only for a result).
            AddHandler Frm.VisibleChanged, Sub() If Not Frm.Visible AndAlso Frm.Modal AndAlso Frm.DialogResult = DialogResult.None Then Frm.DialogResult = DialogResult.Cancel
            If FrmPadre Is Nothing Then
                ' ShowDialog blocks here until the form is hidden or closed.
                Frm.ShowDialog()
            Else
                Frm.ShowDialog(FrmPadre)
            End If
            Frm.Refresh()
            Application.DoEvents()
            If FrmPadre IsNot Nothing Then
                Try
                    ' The cast fails for an owner that is not a Form. The Try absorbs that, so the
                    ' method still returns normally.
                    CType(FrmPadre, Form).BringToFront()
                    Application.DoEvents()
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

#End Region


#Region " Mensajes "

    Public Shared Sub MessageBoxOk(text As [String], icon As MessageBoxIcon, Optional EstiloBas As EstiloBasico = EstiloBasico.Medio, Optional msBloqueo As Integer = 0, Optional BloqueoTeclado As Boolean = False)

        ' Uses the translated KdiAtencion text as the caption and OK as the only button.
        MessageBoxRENVEREL(text, zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, icon, MessageBoxDefaultButton.Button1, EstiloBas, msBloqueo, BloqueoTeclado)

    End Sub

    Public Shared Sub MessageBoxOk(mensaje As String, Optional EstiloBas As EstiloBasico = EstiloBasico.Medio, Optional msBloqueo As Integer = 0, Optional BloqueoTeclado As Boolean = False)
        MessageBoxRENVEREL(mensaje, zClsTraducConfig.KdiAtencion, MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation, Windows.Forms.MessageBoxDefaultButton.Button1, EstiloBas, msBloqueo, BloqueoTeclado)
    End Sub


    Public Shared Function MessageBoxQuestion(text As String, Optional defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1, Optional EstiloBas As EstiloBasico = EstiloBasico.Medio, Optional msBloqueo As Integer = 0, Optional BloqueoTeclado As Boolean = False) As DialogResult

        Dim Respuesta As DialogResult
        ' Fixes the buttons to YesNo with the exclamation icon, and reads the answer back through
        ' the ByRef overload.
        MessageBoxQuestion(text, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, defaultButton, Respuesta, EstiloBas, msBloqueo, BloqueoTeclado)
        Return Respuesta

    End Function

    Public Shared Sub MessageBoxQuestion(text As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, defaultButton As MessageBoxDefaultButton, ByRef Respuesta As DialogResult, Optional EstiloBas As EstiloBasico = EstiloBasico.Medio, Optional msBloqueo As Integer = 0, Optional BloqueoTeclado As Boolean = False)

        ' Whatever MessageBoxRENVEREL returns is handed back through the ByRef parameter.
        Respuesta = MessageBoxRENVEREL(text, zClsTraducConfig.KdiAtencion, buttons, icon, defaultButton, EstiloBas, msBloqueo, BloqueoTeclado)

    End Sub

    Public Shared Function MessageBoxRENVEREL(Texto As String, Cabecera As String, buttons As MessageBoxButtons, icon As MessageBoxIcon, Optional defaultButton As MessageBoxDefaultButton = MessageBoxDefaultButton.Button1, Optional EstiloBas As EstiloBasico = EstiloBasico.Medio, Optional msBloqueo As Integer = 0, Optional BloqueoTeclado As Boolean = False) As DialogResult

        ' In VB a Nothing string also equals "", so both empty and missing captions fall back to
        ' KdiAtencion.
        If Cabecera = "" Then Cabecera = zClsTraducConfig.KdiAtencion

        Dim EstiloMs As New EstiloMsgBox(EstiloBas, msBloqueo, BloqueoTeclado) ' pasamos el estilo del msgbox
        Return MostrarMensaje(Texto, Cabecera, buttons, icon, defaultButton, EstiloMs)


    End Function

#End Region


#Region " INPUT "
    ''' <summary>
    ''' Mostrar pantalla de selección de la FECHA
    ''' </summary>
    Public Shared Sub PedirFecha(ByRef Cancel As Boolean, ByRef Fecha As Date, Optional FechaMin As Object = Nothing,
                                 Optional FechaMax As Object = Nothing, Optional Titulo As String = "")
        ' Works on a copy so the caller's Fecha changes only when the selection is not cancelled.
        Dim FechaAux As Date = Fecha

        Using pantalla As New FormCalendario()
            ' FechaMin and FechaMax are passed through as Object, so Nothing reaches the calendar
            ' unchanged.
            pantalla.Seleccionar(Cancel, FechaAux, FechaMin, FechaMax, Titulo)

            If Not Cancel Then
                Fecha = FechaAux
            End If
        End Using

    End Sub
    Public Shared Sub TecladoNumericoParaDuplicarRegistro(ByRef Numero As Decimal, ByRef Cancel As Boolean, ValorInicial As String, Titulo As String, ByRef SiguienteCodigo As Boolean)
        Using pantalla As New FormTecladoNumericoDos()
            ' The form fills Numero, Cancel and SiguienteCodigo directly.
            pantalla.Seleccionar(Numero, Cancel, ValorInicial, Titulo, SiguienteCodigo)
        End Using
    End Sub

    Public Shared Sub TecladoNumerico(ByRef Numero As Decimal, ByRef Cancel As Boolean, ValorInicial As String, Titulo As String, ConDecimales As Boolean,
                                      BotonCancelar As Boolean, Optional ByVal Subtitulo As String = "", Optional ByVal PasswordChar As Char = Chr(0), Optional ByVal SubtituloDer As String = "", Optional EsConfirmacionPrecio As Boolean = False, Optional aparienciaTeclaCalculadora As DataRow = Nothing)
        ' The appearance row is set at construction, before Seleccionar runs, so the keys can use
        ' it.
        Dim frmTeclado = New FormTecladoNumerico With {.AparienciaTeclaCalculadora = aparienciaTeclaCalculadora}
        Using pantalla As FormTecladoNumerico = frmTeclado
            pantalla.Seleccionar(Numero, Cancel, ValorInicial, Titulo, ConDecimales, BotonCancelar, Subtitulo, PasswordChar, SubtituloDer, EsConfirmacionPrecio)
        End Using
    End Sub

    Public Shared Sub TecladoNumericoTelefono(ByRef Numero As String, ByRef Cancel As Boolean, ValorInicial As String, Titulo As String,
                                              BotonCancelar As Boolean, Optional ByVal Subtitulo As String = "", Optional ByVal SubtituloDer As String = "", Optional aparienciaTeclaCalculadora As DataRow = Nothing)
        Dim frmTeclado = New FormTecladoNumerico With {.AparienciaTeclaCalculadora = aparienciaTeclaCalculadora}
        Using pantalla As FormTecladoNumerico = frmTeclado
            ' The number comes back as a String, not a Decimal.
            pantalla.SeleccionarTelefono(Numero, Cancel, ValorInicial, Titulo,
                                         BotonCancelar, Subtitulo, SubtituloDer)
        End Using
    End Sub

    Public Shared Sub TecladoNumericoContrasenya(ByRef Num As String, ByRef Cancel As Boolean, ValorInicial As String,
                                                 Titulo As String, BotonCancelar As Boolean, Optional ByVal Subtitulo As String = "", Optional ByVal PasswordChar As Char = Chr(0), Optional aparienciaTeclaCalculadora As DataRow = Nothing)
        Dim frmTeclado = New FormTecladoNumerico With {.AparienciaTeclaCalculadora = aparienciaTeclaCalculadora}
        Using pantalla As FormTecladoNumerico = frmTeclado
            ' Passes False and an empty string in the slots that Seleccionar fills from
            ' ConDecimales and SubtituloDer, and the value returns as a String.
            pantalla.SeleccionarContrasenya(Num, Cancel, ValorInicial, Titulo, False, BotonCancelar, Subtitulo, PasswordChar, "")
        End Using
    End Sub


    Public Shared Sub TecladoTactil(ByRef Texto As String, ByRef Cancel As Boolean, Titulo As String, Optional ByVal PasswordChar As Char = Chr(0))
        Using pantalla As New FormTecladoTactil()
            ' Chr(0) is the default PasswordChar, passed to the form unchanged.
            pantalla.Seleccionar(Texto, Cancel, Titulo, PasswordChar)
        End Using
    End Sub

#End Region


#Region " COMPROBACION "

	''' <summary>
	''' Se muestra un MsgBox si no se encuentra información
	''' </summary>
	Public Shared Function ComprobarDatosMsgBox(ByVal DT As DataTable) As Boolean
		' An empty table shows the translated warning and returns False, so callers can stop
		' without their own message.
		If Not ComprobarDatos(DT) Then
			zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(5083), MessageBoxIcon.Exclamation)
			Return False
		Else
			Return True
		End If
	End Function

	''' <summary>
	''' Comprueba si la tabla contiene datos
	''' </summary>
    Public Shared Function ComprobarDatos(ByVal DT As DataTable) As Boolean
        ' A table with zero rows gives False. A Nothing table throws here, because Rows is read
        ' without a check.
        If DT.Rows.Count <= 0 Then
            Return False
        Else
            Return True
        End If

    End Function

#End Region


End Class
