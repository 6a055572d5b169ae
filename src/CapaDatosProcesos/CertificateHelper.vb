Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports CapaUtil

Public Class CertificateHelper
    Const CertificatePoliciesOid As String = "2.5.29.32"

    Private Shared _signatureUses As List(Of String)
    Private Shared _signaturePolicyOids As List(Of String)
    Private Shared _additionalUses1 As List(Of String)
    Private Shared _additionalUses2 As List(Of String)
    Private Shared _additionalUses3 As List(Of String)

    ''' <summary>
    '''     Indica los lugares en los que es válido el certificado para la firma, autenticación y acceso en línea a la ADMINs
    ''' </summary>
    Public Shared Function IsValidForFirma(Cert As X509Certificate2) As Boolean
        ' Both lists are built lazily on the first call; later calls find them set and reuse the
        ' same shared instances.
        If CertificateHelper._signatureUses Is Nothing Then
            CertificateHelper._signatureUses = New List(Of String)()
            CertificateHelper._signatureUses.Add("Doc2Sign")
            CertificateHelper._signatureUses.Add("Identificación")
            CertificateHelper._signatureUses.Add("Autor")
        End If
        If CertificateHelper._signaturePolicyOids Is Nothing Then
            CertificateHelper._signaturePolicyOids = New List(Of String)()
            CertificateHelper._signaturePolicyOids.Add("2.16.724.1.3.5.7.1")
            CertificateHelper._signaturePolicyOids.Add("1.3.6.1.5.5.7.3.2")
            CertificateHelper._signaturePolicyOids.Add("1.3.6.1.5.5.7.3.4")
            CertificateHelper._signaturePolicyOids.Add("1.3.6.1.5.5.7.3.12")
        End If
        For Each ext As X509Extension In Cert.Extensions
            If ext.Oid IsNot Nothing AndAlso ext.Oid.Value.Equals("2.5.29.32") Then
                Dim ise As ExtensionEntornos = New ExtensionEntornos(CType(ext, X509Extension))
                Dim list As IList(Of String) = ise.Uses
                Dim hasMatch1 As Boolean = False
                Dim hasMatch2 As Boolean = False
                ' A match in the first list only sets hasMatch1, and the result comes from the
                ' policy OID list alone: uses {"Autor", "2.16.724.1.3.5.7.1"} return True, while
                ' uses {"Autor"} alone return False.
                For Each text As String In list
                    If CertificateHelper._signatureUses.Contains(text) Then
                        hasMatch1 = True
                    ElseIf CertificateHelper._signaturePolicyOids.Contains(text) Then
                        hasMatch2 = True
                        ' The first matching policy OID ends the scan, as later entries cannot
                        ' change the result.
                        Exit For
                    End If
                Next
                Return hasMatch2
            End If
        Next
        Return False
    End Function
End Class
