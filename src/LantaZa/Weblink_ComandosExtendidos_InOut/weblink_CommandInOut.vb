' Screen capture request, with image quality and rescale percentage, and reply holding a Base64
' image and an error message.
Namespace Weblink_ComandosExtendidos_InOut
    <Serializable>
    Public Class xwsInputCaptureScreen

        Public Property Calidad() As LantaZa.WebLink_Enums.EnumImageQuality


        Public Property PorcentageReescalado() As UInt16
    End Class

    <Serializable>
    Public Class xwsOutputCaptureScreen

        Public ErrorMessage As String
        Public ImageAsBase64 As String

    End Class
End Namespace
