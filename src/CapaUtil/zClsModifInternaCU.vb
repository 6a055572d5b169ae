Imports System.Security.Cryptography
Imports System.Web.Script.Serialization

''' <summary>
''' Groups nested classes that each expose a shared Activo switch for an optional feature, some with
''' extra shared settings. All of this state is shared, so it applies to the whole process. One
''' class builds a link by serialising date, amount, place and key to JSON, encrypting the JSON and
''' appending it in base64 after URL and idLocal. Another keeps an encoder that Activar creates.
''' </summary>
Public Class zClsModifInternaCU


    Class yoin

        Public Shared Activo As Boolean
        Public Shared idLocal As String = ""
        Public Shared key As String = ""
        Public Shared URL As String = ""
        Public Shared key_secret() As Byte

        ''' <summary>
        ''' idLocal, key, URL and key_secret must be assigned first. A key_secret that does not fit
        ''' the 256-bit key size makes the Key assignment throw, and the method returns "".
        ''' </summary>
        Public Shared Function Encriptar(fechaYhora As Date, importe As Decimal) As String

            Try

                Dim resultado As String
                Dim dic As Dictionary(Of String, String) = New Dictionary(Of String, String)
                Dim rMan As RijndaelManaged


                dic.Add("date", String.Format("{0:ddMMyyyyHHmm}", fechaYhora))
                ' With a comma-decimal culture, 5.5 formats as "005,50" and becomes "005.50".
                dic.Add("amount", importe.ToString("000.00").Replace(",", "."))
                dic.Add("place", idLocal)
                dic.Add("key", key)


                rMan = New RijndaelManaged()


                rMan.Mode = CipherMode.ECB
                rMan.KeySize = 256
                rMan.BlockSize = 256
                rMan.Key = key_secret
                ' Zero padding fills the last 32-byte block with zero bytes, so the ciphertext
                ' length is always a multiple of 32.
                rMan.Padding = PaddingMode.Zeros
                Dim jss As JavaScriptSerializer = New JavaScriptSerializer()

                Dim bytes = System.Text.Encoding.ASCII.GetBytes(jss.Serialize(dic))

                resultado = URL + idLocal + Convert.ToBase64String(
                rMan.CreateEncryptor().TransformFinalBlock(bytes, 0, bytes.Length))

                Return resultado

            Catch ex As Exception
                Return ""
            End Try

        End Function

    End Class

    Class TasaFormaDePagoMarruecosCU
        Public Shared Activo As Boolean
    End Class

    Class DivisasGibraltar
        Public Shared Activo As Boolean
    End Class

    Class ExportacionERTF
        Public Shared Activo As Boolean
    End Class

    Class ImpresionSegundoDocumento
        Public Shared Activo As Boolean
    End Class
    Class CampoLargoImpresion
        Public Shared Activo As Boolean
    End Class

    Class GenerarJWTValviro
        Public Shared Activo As Boolean
        Public Shared NombreBBDD As String
        Public Shared ReadOnly Property Encriptador As JWTBDP
            Get
                Return shEncoder
            End Get
        End Property

        Private Shared shEncoder As JWTBDP

        ''' <summary>
        ''' Encriptador returns Nothing until this has run.
        ''' </summary>
        Public Shared Sub Activar(Algoritmo As String, key64 As String)
            shEncoder = New JWTBDP(Algoritmo, key64)
            Activo = True
        End Sub

    End Class

    Class CustomSQLCompat
        Public Shared Activo As Boolean
        Public Shared VersionCompatibilidadBD As Integer
    End Class

    Class EtisAlbaranVenta
        Public Shared Activo As Boolean
    End Class

    Class InformeDtogeneral
        Public Shared Activo As Boolean
    End Class


End Class
