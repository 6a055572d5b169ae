Imports System.Text
Imports CapaDatos
Imports CapaUtil.RutinasCrypto

Public Class TestPanelForm

    Dim aux As Integer

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

#Region "PARA LOS CARACTERES QUE SE PUEDEN GENERAR"
    Const sCaracteresValidos = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
    Private ReadOnly sPassword As String = ""

    ''' <summary>
    ''' Returns one character picked at random from sCaracteresValidos.
    ''' </summary>
    Private Function AlgunCaracterGenerado() As String
        Dim IndiceCaracter As Integer
        Dim CadenaCaracterValido As String
        Dim Intervalo As Integer

        'En función a la longitud del intervalo de caracteres válidos 
        'seleccionamos un elemento al azar.
        CadenaCaracterValido = sCaracteresValidos
        Intervalo = CadenaCaracterValido.Length
        ' Upper bound 3 gives four bytes, exactly what ToUInt32 reads from offset 0.
        Dim Aleatorio(3) As Byte
        Using Generador As New System.Security.Cryptography.RNGCryptoServiceProvider()
            Generador.GetBytes(Aleatorio)
        End Using
        ' Mod 62 keeps the index in 0..61, always inside sCaracteresValidos; for example, 125
        ' gives 1, which is the character "1".
        IndiceCaracter = CInt(BitConverter.ToUInt32(Aleatorio, 0) Mod CUInt(Intervalo))

        'Devolvemos éste caracter
        Return CadenaCaracterValido.Substring(IndiceCaracter, 1)

    End Function
#End Region

#Region "PARA LOS FORMULARIOS DE AUTH"

#End Region


#Region "Metodos de utilidad"

#End Region

    Private Delegate Sub TextCallback(ByVal texto As String)
    Private Delegate Sub VoidCallback()

End Class
