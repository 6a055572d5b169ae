Public Class IdenticadorDispositivo

    Public Enum TipoDispositivo
        TpvNet = 0
        Galvonia = 1
        Android = 4 'Acordado así
        BALANZAANDROID_CS1200 = 5 ' the Android scale CapaUtil prints to
        Kiosko = 6 ' the self-service kiosk CapaDatosProcesos's sales tell apart
    End Enum

    ReadOnly Property Tipo As TipoDispositivo
    'En tipo galvonia
    ReadOnly Property SNR As Integer


    ''Numbered 1...n (?)
    ''Special identifier 0  'numbering horizontally in TPV
    Sub New()
        _Tipo = TipoDispositivo.TpvNet
        _SNR = 0
        _IP = ""
        _IDBluetooth = ""
        _EsClassic = False
        _id = "TPV"
    End Sub
    Sub New(xSNR As Integer, OmanClassic As Boolean)
        Me.New(TipoDispositivo.Galvonia, xSNR, OmanClassic)
    End Sub
    Sub New(TipoDisp As TipoDispositivo, xSNR As Integer, OmanClassic As Boolean)
        _Tipo = TipoDisp
        _SNR = xSNR
        _IP = ""
        _IDBluetooth = ""
        _EsClassic = OmanClassic
        _id = "OMAN" + SNR.ToString
    End Sub
    'ip
    Sub New(TipoDisp As TipoDispositivo, xIP As String)
        _Tipo = TipoDisp
        _SNR = 0
        _IP = xIP
        _IDBluetooth = ""
        _EsClassic = False

        _id = "ANDROID" + xIP
    End Sub

    ''' <summary>
    ''' Si es un handi, sería imposible hacer alta en un TPV. Ortográfico. UI
    ''' </summary>
    ''' <returns></returns>
    ReadOnly Property SoyHandy As Boolean
        Get
            Return Tipo = TipoDispositivo.Android OrElse Tipo = TipoDispositivo.Galvonia
        End Get
    End Property

    ''' <summary>
    ''' Identificador único del dispositivo. BACK
    ''' </summary>
    ''' <returns></returns>
    ReadOnly Property Ida As String
        Get
            Select Case Tipo
                Case TipoDispositivo.Galvonia
                    Return "OMAN" + SNR.ToString

                Case TipoDispositivo.Android
                    Return "ANDROID" + IP
                Case Else
                    Return "TPV"
            End Select

        End Get
    End Property


    'ip Nueva propiedad IP
    ReadOnly Property IDBluetooth As String
    ReadOnly Property EsClassic() As Boolean
    'Solo si es IP?
    ReadOnly Property IP As String

    ReadOnly Property Id As String


End Class
