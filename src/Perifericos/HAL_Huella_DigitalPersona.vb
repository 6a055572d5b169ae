''' <summary>
''' Drives a fingerprint reader through the DpSdkEngLib COM SDK and connects it to the pattern store
''' inherited from HAL_Huella. The constructor picks the first connected device and sets 600-byte
''' templates. Activar subscribes the device to the helper form's window, whose SampleAcquired event
''' feeds EventoSampleAcquired. That handler blocks re-entry, optionally shows the form, and passes
''' the sample to ProcesarHuella. ProcesarHuella either enrols the sample under
''' AlmacenarHuellaEnCodigo or compares it with every stored pattern. The overridden Lanzar methods
''' hide the form before each event or message reaches listeners.
''' </summary>
Public Class HAL_Huella_DigitalPersona
    Inherits HAL_Huella
    ''' <summary>
    ''' While this is set, Activar returns False without subscribing again.
    ''' </summary>
    Private mDispositivoActivo As Boolean
    '---
    Private WithEvents FormDigi As Hal_Huella_FormDigitalPersona
    '---
    Private CurDev As DpSdkEngLib.FPDevice
    Private smpPro As DpSdkEngLib.FPRawSamplePro
    Private ftrex As DpSdkEngLib.FPFtrEx
    Private Register As DpSdkEngLib.FPRegister
    Private verify As DpSdkEngLib.FPVerify
    Private SampleQuality As DpSdkEngLib.AISampleQuality
    Private res As DpSdkEngLib.AIErrors
    ''' <summary>
    ''' Set by Register.Add once the registration is complete; the loop in ProcesarHuella repeats
    ''' until it is True.
    ''' </summary>
    Private bDone As Boolean
    ''' <summary>
    ''' Shared scratch template that every ftrex.Process call overwrites, for both enrolment and
    ''' recognition.
    ''' </summary>
    Private Template As DpSdkEngLib.FPTemplate
    Private TemplateReg As DpSdkEngLib.FPTemplate
    '----------
    Public Sub New()
        MyBase.New()
        ' A failure here leaves CurDev and the SDK objects unset and BytesDelPatron at 0, with the
        ' reason in mErrorActivacion. Activar then fails inside its Try and reports the exception
        ' message.
        Try
            Dim devices As DpSdkEngLib.FPDevices

            devices = New DpSdkEngLib.FPDevices
            mErrorActivacion = ""

            If devices.Count <= 0 Then
                mErrorActivacion = Traducs.Traducs.Traduc(4976)
                Exit Sub
            End If
            ' The SDK collection is indexed from 1, so this takes the first device found.
            CurDev = CType(devices.Item(1), DpSdkEngLib.FPDevice)
            ' The form is built around the device, and its window handle is what Activar
            ' subscribes.
            FormDigi = New Hal_Huella_FormDigitalPersona(CurDev)

            smpPro = New DpSdkEngLib.FPRawSamplePro
            ftrex = New DpSdkEngLib.FPFtrEx
            Template = New DpSdkEngLib.FPTemplate
            Register = New DpSdkEngLib.FPRegister
            verify = New DpSdkEngLib.FPVerify

            BytesDelPatron = 600
        Catch ex As Exception
            mErrorActivacion = ex.Message
        End Try
    End Sub
    '-----------
    Public Overrides Function Activar() As Boolean
        mErrorActivacion = ""

        If Not mDispositivoActivo Then
            Try
                'Aquí es cuando se activa el Scanner
                CurDev.SubScribe(DpSdkEngLib.AIDevPriorities.Dp_StdPriority, CInt(FormDigi.Handle))
                mDispositivoActivo = True

                Return True
            Catch ex As Exception
                mErrorActivacion = ex.Message
            End Try
        End If

        Return False
    End Function
    '-----------
    Public Overrides Sub Desactivar()
        ' Errors from unsubscribing are swallowed and leave mDispositivoActivo True, so a later
        ' call tries again.
        If mDispositivoActivo Then
            Try
                CurDev.UnSubScribe()
                mDispositivoActivo = False
            Catch ex As Exception

            End Try
        End If
    End Sub
    '-----------
    Private ProcesandoHuella As Boolean
    Private Sub EventoSampleAcquired(ByVal pRawSample As Object) Handles FormDigi.SampleAcquired
        If ProcesandoHuella Then Exit Sub
        ProcesandoHuella = True

        'Mostrar el formulario para digitalización
        If AlmacenarHuellaEnCodigo <= 0 And ReconocerHuella Then
            ' The processing form appears only in recognition mode, never while enrolling.
            If mMostrarProcesando AndAlso Not FormDigi Is Nothing Then
                FormDigi.Show()
                FormDigi.Refresh()
            End If
        End If

        'Crear una huella digital
        Try
            ' Any exception is caught and raised as a message so that the form is always hidden
            ' and the busy flag always cleared.
            ProcesarHuella(pRawSample)
        Catch ex As Exception
            LanzarMensaje(ex.Message)
        End Try

        'Cerrar el fomulario
        If Not FormDigi Is Nothing Then
            ' Hidden again here, although the Lanzar overrides already hide it, to cover paths
            ' that raise nothing, such as ReconocerHuella being False.
            FormDigi.Hide()
        End If

        ProcesandoHuella = False

    End Sub
    '-----------
    Private Sub ProcesarHuella(ByVal pRawSample As Object)
        Dim sample As DpSdkEngLib.FPSample
        Dim SamplePro As DpSdkEngLib.FPRawSample
        Dim Bytes() As Byte
        Dim Met As Boolean
        Dim FARAchieved, FRRAchieved As Object
        Dim SecureModeMet As Boolean
        Dim SecureMode As DpSdkEngLib.AISecureModeMask
        Dim k, n As Integer
        Dim myTemplate As DpSdkEngLib.FPTemplate

        SamplePro = CType(pRawSample, DpSdkEngLib.FPRawSample)

        If SamplePro Is Nothing Then
            LanzarMensaje(Traducs.Traducs.Traduc(4977))
            Exit Sub
        End If

        sample = Nothing
        res = smpPro.Convert(SamplePro, sample)

        '-----------
        If res <> DpSdkEngLib.AIErrors.Err_OK OrElse sample Is Nothing Then
            LanzarMensaje(Traducs.Traducs.Traduc(4978))
            Exit Sub
        End If
        '-----------Visualizamos el contenido de la huella--------
        If Not ControlVisualizacion Is Nothing Then
            ' The SDK renders the picture at the control's size, so no scaling is needed
            ' afterwards.
            sample.PictureOrientation = DpSdkEngLib.AIOrientation.Or_Portrait
            sample.PictureWidth = ControlVisualizacion.Width
            sample.PictureHeight = ControlVisualizacion.Height

            Dim Pic As stdole.IPictureDisp
            Pic = CType(sample.Picture, stdole.IPictureDisp)
            'Aquí sustituye PasaControl, que estaba en modulo huella.
            Dim ImagenAnterior As System.Drawing.Image = Me.ControlVisualizacion.Image
            ' The new bitmap is assigned before the previous one is disposed, so the control never
            ' holds a disposed image.
            Me.ControlVisualizacion.Image = System.Drawing.Image.FromHbitmap(New IntPtr(Pic.Handle))
            If ImagenAnterior IsNot Nothing Then ImagenAnterior.Dispose()
        End If

        ' Enrolment path: one pre-registration template is exported as bytes and stored;
        ' LecturasParaGrabar is not consulted here.
        If AlmacenarHuellaEnCodigo > 0 Then
            res = ftrex.Process(sample, DpSdkEngLib.AITemplateTypes.Tt_PreRegistration, Template, SampleQuality)
            If res <> DpSdkEngLib.AIErrors.Err_OK Then
                LanzarMensaje(Traducs.Traducs.Traduc(4978))
                Exit Sub
            End If

            If Not ComprobarCalidad(SampleQuality) Then
                Exit Sub
            End If
            Dim x As Object
            x = Nothing
            Template.Export(x)
            Bytes = CType(x, Byte())

            ' The exported bytes must fit the 600-byte slot, or AlmacenarPatron's copy throws,
            ' which EventoSampleAcquired turns into a message.
            AlmacenarPatron(Bytes)
        Else
            If ReconocerHuella Then
                res = ftrex.Process(sample, DpSdkEngLib.AITemplateTypes.Tt_Verification, Template, SampleQuality)
                If res <> DpSdkEngLib.AIErrors.Err_OK Then
                    LanzarHuellaNoIdentificada()
                    Exit Sub
                End If

                If Not ComprobarCalidad(SampleQuality) Then
                    Exit Sub
                End If

                ' A verification-target registration is built from the single live template; Add
                ' is repeated with the same Template until the SDK sets bDone.
                res = Register.NewRegistration(DpSdkEngLib.AIRegTargets.Rt_Verify)
                Do
                    res = Register.Add(Template, bDone)
                    If res <> DpSdkEngLib.AIErrors.Err_OK Then
                        LanzarHuellaNoIdentificada()
                        Exit Sub
                    End If

                    If bDone Then TemplateReg = CType(Register.RegistrationTemplate, DpSdkEngLib.FPTemplate)
                Loop Until bDone

                If IdHuella Is Nothing Then
                    LanzarHuellaNoIdentificada()
                    Exit Sub
                End If

                n = IdHuella.GetUpperBound(0)
                '------ Realiza la verificación con todos los patrones almacenados
                For k = 0 To n
                    If IdHuella(k).Codigo > 0 Then
                        myTemplate = New DpSdkEngLib.FPTemplate
                        myTemplate.Import(IdHuella(k).Secuencia)
                        FARAchieved = Nothing
                        FRRAchieved = Nothing
                        res = verify.Compare(TemplateReg, myTemplate, Met, FARAchieved, FRRAchieved, SecureModeMet, SecureMode)

                        If Met Then
                            LanzarHuellaIdentificada(IdHuella(k).Codigo)
                            Exit Sub
                        End If
                    End If
                Next

                ' Reached only when no stored pattern matched.
                LanzarHuellaNoIdentificada()
            End If
        End If
    End Sub
    '--------------
    Private Function ComprobarCalidad(ByVal SQ As DpSdkEngLib.AISampleQuality) As Boolean
        Select Case SQ
            Case DpSdkEngLib.AISampleQuality.Sq_Good
                Return True
            Case DpSdkEngLib.AISampleQuality.Sq_LowContrast
                LanzarMensaje(Traducs.Traducs.Traduc(4979))
                Return False
            Case DpSdkEngLib.AISampleQuality.Sq_NoCentralRegion
                LanzarMensaje(Traducs.Traducs.Traduc(4980))
                Return False
            Case DpSdkEngLib.AISampleQuality.Sq_None
                LanzarMensaje(Traducs.Traducs.Traduc(4981))
                Return False
            Case DpSdkEngLib.AISampleQuality.Sq_NotEnoughFtr
                LanzarMensaje(Traducs.Traducs.Traduc(4982))
                Return False
            Case DpSdkEngLib.AISampleQuality.Sq_TooDark
                LanzarMensaje(Traducs.Traducs.Traduc(4983))
                Return False
            Case DpSdkEngLib.AISampleQuality.Sq_TooLight
                LanzarMensaje(Traducs.Traducs.Traduc(4984))
                Return False
            Case DpSdkEngLib.AISampleQuality.Sq_TooNoisy
                LanzarMensaje(Traducs.Traducs.Traduc(4985))
                Return False
            Case Else
                LanzarMensaje(Traducs.Traducs.Traduc(4986))
                Return False
        End Select

    End Function
    '---------
    Protected Overrides Sub LanzarHuellaAlmacenada()
        zOcultarFormProcesando()
        MyBase.LanzarHuellaAlmacenada()
    End Sub
    '----------------
    Protected Overrides Sub LanzarHuellaIdentificada(ByVal Codigo As Integer)
        zOcultarFormProcesando()
        MyBase.LanzarHuellaIdentificada(Codigo)
    End Sub
    '----------------
    Protected Overrides Sub LanzarHuellaNoIdentificada()
        zOcultarFormProcesando()
        MyBase.LanzarHuellaNoIdentificada()
    End Sub
    '----------------
    Protected Overrides Sub LanzarMensaje(ByVal s As String)
        zOcultarFormProcesando()
        MyBase.LanzarMensaje(s)
    End Sub
    '-----------------
    Private Sub zOcultarFormProcesando()
        If Not FormDigi Is Nothing Then
            FormDigi.Hide()
            FormDigi.Refresh()
        End If
    End Sub
End Class
