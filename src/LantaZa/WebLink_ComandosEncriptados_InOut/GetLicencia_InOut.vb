' Holds the license information command: the request carries no data, and the response returns
' description and value pairs or an error message.
Namespace WebLink_ComandosEncriptados_InOut

    <Serializable>
    Public Class wsInputGetLicenseInfo


    End Class

    <Serializable>
    Public Class wsOutputGetLicenseInfo

        Public LicenseInfo As New List(Of LicenseInfoItem)

        Public ErrorMessage As String
    End Class

    <Serializable>
    Public Class LicenseInfoItem
        Public Descripction As String
        Public Value As String
    End Class

End Namespace
