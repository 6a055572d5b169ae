Imports System.Drawing
Imports DPFP
Imports DPFP.Capture
Imports DPFP.Processing
Imports Traducs.Traducs

Public Class HAL_Huella_IntuateUareU4500
    Inherits HAL_Huella
    Implements DPFP.Capture.EventHandler

    Private mDispositivoActivo As Boolean
    ''' <summary>
    ''' Shared by every instance, so it is created once and reused; Activar points its EventHandler
    ''' at whichever instance activates.
    ''' </summary>
    Private Shared Capturer As DPFP.Capture.Capture               ' The Capturer object is defined in the DPFP.Capture namespace.
    Private Enroller As DPFP.Processing.Enrollment                 ' The Enroller object is defined in the DPFP.Processing namespace.
    Private Templates(LimiteDePatrones) As DPFP.Template   ' An object of type Template is defined in the DPFP namespace.
    ''' <summary>
    ''' Re-entrancy guard for ProcesarMuestra: while one sample is being handled, further samples
    ''' are ignored.
    ''' </summary>
    Private ProcesandoHuella As Boolean

#Region "Creación/Destrucción del objeto"

    Public Sub New()
        Try
            mErrorActivacion = ""
            ' Four readings are requested before a template is stored; BytesDelPatron sizes the
            ' buffer that receives the serialized template.
            LecturasParaGrabar = 4
            BytesDelPatron = 2000

            ' Only the first instance creates the capturer; later instances reuse the shared one.
            If Capturer Is Nothing Then
                Capturer = New DPFP.Capture.Capture
            End If
            If Capturer Is Nothing Then
                mErrorActivacion = Traduc(4976)
                Exit Sub
            End If
        Catch ex As Exception
            mErrorActivacion = ex.Message
        End Try
    End Sub

#End Region

#Region "Funciones públicas que hay que implementar"

    Public Overrides Function Activar() As Boolean
        If Capturer Is Nothing Then
            Activar = False
            Exit Function
        End If

        ' An already active device is stopped first, so calling Activar again restarts capture.
        If mDispositivoActivo = True Then
            Me.Desactivar()
        End If
        mErrorActivacion = ""
        If mDispositivoActivo = False Then
            Try
                ' The event handler is assigned before capture starts so that OnComplete reaches
                ' this instance.
                Capturer.EventHandler = Me
                Capturer.StartCapture()
                mDispositivoActivo = True
                ' An Enroller is created only while a fingerprint is being recorded, that is, when
                ' AlmacenarHuellaEnCodigo is above zero; in identification mode it stays Nothing.
                If AlmacenarHuellaEnCodigo > 0 Then
                    Enroller = New Enrollment
                End If
                Activar = True
                Exit Function
            Catch ex As Exception
                mErrorActivacion = ex.Message
                LanzarMensaje(String.Format(Traduc(4988), mErrorActivacion))
                Exit Function
            End Try
        End If
        Activar = False
    End Function

    Public Overrides Sub Desactivar()
        If Not Capturer Is Nothing Then
            If mDispositivoActivo = True Then
                Try
                    ' The flag is cleared first, so the object counts as inactive even if a later
                    ' call throws; those exceptions are swallowed.
                    mDispositivoActivo = False
                    Capturer.EventHandler = Nothing
                    If Enroller IsNot Nothing Then
                        Enroller.Clear()
                        Enroller = Nothing
                    End If
                    Capturer.StopCapture()
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    ' Procesa una muestra para procesar mientras haya una
    Private Sub ProcesarMuestra(ByVal Sample As DPFP.Sample)
        ' Samples that arrive while the flag is set are dropped, not queued; the flag is reset
        ' after the Try, so an exception cannot leave it set.
        If ProcesandoHuella = False Then
            ProcesandoHuella = True
            Try
                ProcesarMuestraInterna(Sample)
            Catch ex As Exception
                LanzarMensaje(ex.Message)
            End Try
            ProcesandoHuella = False
        End If
    End Sub

    Private Sub ProcesarMuestraInterna(ByVal Sample As DPFP.Sample)
        ' The sample is converted to a bitmap scaled to the control size. The previous image is
        ' disposed only after the new one is assigned, so the control never shows a disposed
        ' image.
        If ControlVisualizacion IsNot Nothing Then
            Dim ConvertorHuella As New DPFP.Capture.SampleConversion()  ' Create a sample convertor.
            Dim Imagen As Bitmap = Nothing
            ConvertorHuella.ConvertToPicture(Sample, Imagen)
            Dim ImagenAnterior As Image = mControlVisualizacion.Image
            mControlVisualizacion.Image = New Bitmap(Imagen, mControlVisualizacion.Size)
            Imagen.Dispose()
            If ImagenAnterior IsNot Nothing Then ImagenAnterior.Dispose()
        End If

        ' A positive AlmacenarHuellaEnCodigo selects enrollment; otherwise the sample is used for
        ' identification.
        If AlmacenarHuellaEnCodigo > 0 Then
            ' It is a new template to be saved
            ' Extract a fingerprint feature from a sample and save it to the feature set.
            If Enroller IsNot Nothing Then
                ' ExtractFeatures returns Nothing unless the reader's feedback is Good, so a poor
                ' sample only produces message 4989 and counts as no reading.
                Dim Featureset As DPFP.FeatureSet = ExtractFeatures(Sample, DPFP.Processing.DataPurpose.Enrollment)
                If Featureset Is Nothing Then
                    LanzarMensaje(Traduc(4989))
                    Exit Sub
                End If

                ' Finally makes sure the status is checked even if AddFeatures throws; that
                ' exception still reaches ProcesarMuestra, which reports it.
                Try
                    Enroller.AddFeatures(Featureset)
                Finally
                    Select Case Enroller.TemplateStatus

                        Case Enrollment.Status.Insufficient
                            ' Reports how many more readings are still needed, for example 3 after
                            ' the first of the four.
                            LanzarHuellaFaltanNLecturas(Enroller.FeaturesNeeded)

                        Case Enrollment.Status.Ready
                            ' Save the generated template.
                            Dim b(BytesDelPatron) As Byte
                            Enroller.Template.Serialize(b)
                            AlmacenarPatron(b)
                            ' Restarting capture discards the finished Enroller. Activar creates a
                            ' new one only if AlmacenarHuellaEnCodigo is still above zero.
                            Me.Desactivar()
                            Me.Activar()

                        ' On failure the collected features are discarded and capture restarts, so
                        ' enrollment begins again from the first reading.
                        Case Enrollment.Status.Failed
                            LanzarMensaje(Traduc(4989))
                            Enroller.Clear()
                            Me.Desactivar()
                            Me.Activar()

                    End Select
                End Try
            End If
        Else
            ' It is an attempt to identify the fingerprint.
            If ReconocerHuella = True AndAlso IdHuella IsNot Nothing Then
                Dim Featureset As DPFP.FeatureSet = ExtractFeatures(Sample, DPFP.Processing.DataPurpose.Verification)
                If Featureset Is Nothing Then
                    LanzarMensaje(Traduc(4989))
                    Exit Sub
                End If

                Dim Verificador As DPFP.Verification.Verification = New DPFP.Verification.Verification()
                ' One result object is reused for every comparison; each Verify call overwrites
                ' it.
                Dim resultado As DPFP.Verification.Verification.Result = New DPFP.Verification.Verification.Result()
                For I = 0 To IdHuella.GetUpperBound(0)
                    ' Find the result of verification between two samples.
                    ' We activates the correponding method of the Verificator object

                    If IdHuella(I).Codigo > 0 AndAlso Not Templates(I) Is Nothing Then
                        Verificador.Verify(Featureset, Templates(I), resultado)
                        If resultado.Verified Then
                            LanzarHuellaIdentificada(IdHuella(I).Codigo)
                            Exit Sub
                        End If
                    End If
                Next
                LanzarHuellaNoIdentificada()
            End If
        End If

    End Sub

    ' Extrae un conjunto de características de una muestra para ser enviada o recibida a/de la máquina
    Protected Function ExtractFeatures(ByVal Sample As DPFP.Sample, ByVal Purpose As DPFP.Processing.DataPurpose) As DPFP.FeatureSet
        ' The feature extractor fills featureSet and reports sample quality through feedback.
        Dim fe As DPFP.Processing.FeatureExtraction = New DPFP.Processing.FeatureExtraction()   ' Create a feature extractor
        Dim feedback As DPFP.Capture.CaptureFeedback = DPFP.Capture.CaptureFeedback.None
        Dim featureSet As New DPFP.FeatureSet()

        fe.CreateFeatureSet(Sample, Purpose, feedback, featureSet)
        If feedback = DPFP.Capture.CaptureFeedback.Good Then
            Return featureSet
        Else
            Return Nothing
        End If
    End Function

    Public Overrides Sub ImportarPatrones(fc() As Byte)
        ' The base call runs first; the loop below then rebuilds Templates from the IdHuella it
        ' leaves.
        MyBase.ImportarPatrones(fc)
        ' Every slot is cleared so templates from an earlier import cannot match.
        For I = 0 To LimiteDePatrones
            Templates(I) = Nothing
        Next
        If IdHuella IsNot Nothing Then
            For I As Integer = 0 To IdHuella.GetUpperBound(0)
                ' Only entries with a positive Codigo get a template; their index matches
                ' IdHuella, which the verification loop relies on.
                If IdHuella(I).Codigo > 0 Then
                    Templates(I) = New DPFP.Template
                    Templates(I).DeSerialize(IdHuella(I).Secuencia)
                End If
            Next
        End If
    End Sub

#End Region

#Region "Implementación de la interface de eventos"

    Public Sub OnComplete(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal Sample As DPFP.Sample) Implements DPFP.Capture.EventHandler.OnComplete
        ' Each completed capture from the reader enters processing here.
        ProcesarMuestra(Sample)
    End Sub

    ' Not used

    Public Sub OnFingerGone(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerGone
    End Sub

    Public Sub OnFingerTouch(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnFingerTouch
    End Sub

    Public Sub OnReaderConnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderConnect
    End Sub

    Public Sub OnReaderDisconnect(ByVal Capture As Object, ByVal ReaderSerialNumber As String) Implements DPFP.Capture.EventHandler.OnReaderDisconnect
    End Sub

    Public Sub OnSampleQuality(ByVal Capture As Object, ByVal ReaderSerialNumber As String, ByVal CaptureFeedback As DPFP.Capture.CaptureFeedback) Implements DPFP.Capture.EventHandler.OnSampleQuality
    End Sub

#End Region

End Class
