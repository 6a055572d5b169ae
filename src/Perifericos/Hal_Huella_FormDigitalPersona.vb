' Wraps an FPDevice in a form that re-raises the device's SampleAcquired events to its own
' subscribers and sets a translated label when loaded.
Imports DpSdkEngLib

Public Class Hal_Huella_FormDigitalPersona

    Private WithEvents CurDev As FPDevice
    Public Event SampleAcquired(ByVal pRawSample As Object)

    Public Sub New(ByVal CD As FPDevice)
        Me.InitializeComponent()
        ' Setting the WithEvents field attaches EventoSampleAcquired to this device.
        Me.CurDev = CD
    End Sub

    Private Sub EventoSampleAcquired(ByVal pRawSample As Object) Handles CurDev.SampleAcquired
        RaiseEvent SampleAcquired(pRawSample)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Me.Label2.Text = String.Format(" {0} .....", Traducs.Traducs.Traduc(4987))
    End Sub

End Class
