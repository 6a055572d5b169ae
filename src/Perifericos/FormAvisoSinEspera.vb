''' <summary>
''' Shows a non-blocking notice window with a message and a 13-box busy animation, reached only
''' through the shared MostrarMensaje and Ocultar calls, which reuse one instance and create a new
''' one once it has been disposed. Each instance call stores its state, then runs on the UI thread
''' through Invoke when pb1 reports InvokeRequired. A System.Timers.Timer fires on a thread-pool
''' thread every 100 ms. Its handler stops the timer, moves the animation one step through the same
''' marshalling, then starts the timer again.
''' </summary>
Public Class FormAvisoSinEspera

    '##################################################################################
    ' SINGLETON MODEL
    '##################################################################################
    Private Shared mFASE As FormAvisoSinEspera

    Public Shared Sub MostrarMensaje(Mensaje As String)
        ' A disposed form cannot be shown again, so it is replaced; Ocultar never creates an
        ' instance.
        If mFASE Is Nothing OrElse mFASE.IsDisposed Then
            mFASE = New FormAvisoSinEspera
        End If

        mFASE.zMostrarMensaje(Mensaje)

    End Sub

    Public Shared Sub Ocultar()
        If Not mFASE Is Nothing Then
            mFASE.zOcultar()
        End If

    End Sub

    '##################################################################################
    ' CODIGO DE CLASE
    '##################################################################################
    Private Indice As Integer
    ''' <summary>
    ''' Background colour of the boxes, taken from pb1 in the constructor and used to restore each
    ''' box after it has been highlighted.
    ''' </summary>
    Private col As Drawing.Color
    ''' <summary>
    ''' Thirteen slots, indices 0 to 12, matching the Mod 13 in RefrescaPantalla.
    ''' </summary>
    Private sh(12) As PictureBox

    Private WithEvents Cronometro As New Timers.Timer

    Private mMensajeMostrar As String = ""

    Private CallbackMostrarMensaje As MostrarMensajeCallback = AddressOf Me.MostrarMensaje
    Private CallbackOcultarMensaje As OcultarMensajeCallback = AddressOf OcultarMensaje
    Private CallbackRefrescaPantalla As RefrescaPantallaCallback = AddressOf RefrescaPantalla

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        sh(0) = pb1
        sh(1) = pb2
        sh(2) = pb3
        sh(3) = pb4
        sh(4) = pb5
        sh(5) = pb6
        sh(6) = pb7
        sh(7) = pb8
        sh(8) = pb9
        sh(9) = pb10
        sh(10) = pb11
        sh(11) = pb12
        sh(12) = pb13
        col = sh(0).BackColor

    End Sub

    Protected Sub zMostrarMensaje(Mensaje As String)

        ' Kept in a field because the marshalled delegate takes no arguments and reads the message
        ' from here.
        mMensajeMostrar = Mensaje

        If pb1.InvokeRequired Then
            Invoke(CallbackMostrarMensaje)
        Else
            Me.MostrarMensaje()
        End If

    End Sub

    Public Delegate Sub MostrarMensajeCallback()

    Protected Sub MostrarMensaje()
        Try
            Cronometro.Interval = 100
            Cronometro.Start()
            Me.LabelEstado.Text = mMensajeMostrar
            Me.LabelEstado.Refresh()

            Me.Show()
            Me.BringToFront()

            ' DoEvents lets the form paint at once, even while the calling code keeps the UI
            ' thread busy.
            Windows.Forms.Application.DoEvents()

        Catch ex As Exception

        End Try

    End Sub

    Protected Sub zOcultar()


        If pb1.InvokeRequired Then
            Invoke(CallbackOcultarMensaje)
        Else
            OcultarMensaje()
        End If


    End Sub

    Public Delegate Sub OcultarMensajeCallback()
    Protected Sub OcultarMensaje()

        Try
            Cronometro.Stop()
            Me.Hide()
        Catch ex As Exception

        End Try

    End Sub

    Protected Sub zRefrescarPantalla()


        If pb1.InvokeRequired Then
            Invoke(CallbackRefrescaPantalla)
        Else
            RefrescaPantalla()
        End If


    End Sub
    Public Delegate Sub RefrescaPantallaCallback()
    Protected Sub RefrescaPantalla()

        Try


            ' A tick can arrive while the form is hidden or has no handle; it then changes
            ' nothing.
            If (Not Me.Visible) OrElse (Not Me.IsHandleCreated) Then
                Exit Sub
            End If

            Windows.Forms.Application.DoEvents()

            ' Checked again because the DoEvents above may have handled a btnOK click that hid the
            ' form.
            If Not Me.Visible Then
                Exit Sub
            End If

            Me.BringToFront()

            ' With Indice 0, box 0 turns silver and box 12 gets col back; Indice becomes 1, so the
            ' next tick lights box 1 and restores box 0.
            sh(Indice).BackColor = Drawing.Color.Silver

            If (Indice > 0) Then
                sh(Indice - 1).BackColor = col
            Else
                sh(12).BackColor = col
            End If
            Indice = (Indice + 1) Mod 13

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        zOcultar()
    End Sub

    Private Sub FormAvisoSinEspera_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Cronometro.Stop()
    End Sub

    Private Sub Cronometro_Elapsed(sender As Object, e As Timers.ElapsedEventArgs) Handles Cronometro.Elapsed

        ' Stopping before the refresh and starting afterwards keeps only one refresh running at a
        ' time; a slow refresh just delays the next tick.
        Try
            If Not Cronometro Is Nothing Then
                Cronometro.Stop()
            End If

        Catch ex As Exception

        End Try

        Try
            zRefrescarPantalla()
        Catch ex As Exception

        End Try


        Try
            If Not Cronometro Is Nothing Then
                Cronometro.Start()
            End If

        Catch ex As Exception

        End Try

    End Sub
End Class
