''' <summary>
''' Holds the single-character markers used as prefixes, delimiters and separators, three integer
''' limits, six text fields and seven read-only token properties, each property named after a
''' character rather than a role.
''' </summary>
Public Class SymbolEncoder
    ''' <summary>
    ''' Several constants share a character: "%" with PrefijoEstadoAnuncio, "?" with
    ''' DelimitadorComandoTicketQr, and "_" between SufijoEstadoAnuncio and BidiChar. Each is
    ''' separate, so editing one leaves its twin unchanged.
    ''' </summary>
    Private Const PrefijoMisEstados As String = "%"
    Private Const PrefijoComandosSistema As String = "?"
    ''' <summary>
    ''' The "^" and ";" markers are each used by only one constant here, unlike "%", "?" and "_".
    ''' </summary>
    Private Const PrefijoDesconexionSuLector As String = "^"
    Private Const PrefijoTicketQRSuLector As String = ";"
    Private Const DelimitadorComandoTicketQr As String = "?"
    Private Const SeparadorParametroIgual As String = "="
    Private Const PrefijoEstadoAnuncio As String = "%"
    Private Const SufijoEstadoAnuncio As String = "_"
    Private Const PrefijoEstadoIDiomaICamarero As String = "&"
    ''' <summary>
    ''' "ñ" and "¡" lie outside ASCII, so their bytes depend on the text encoding in use.
    ''' </summary>
    Private Const SeparadorIdiomaCamarero As String = "ñ"

    Private Const BidiChar As String = "_"
    Private Const SeparadorCamareroEspacio As String = "¡"

    ''' <summary>
    ''' 76 exceeds 37 by 39, and both stay below LimiteTotal of 104.
    ''' </summary>
    Private Const LimiteCamareroUsbBoxS4 As Integer = 76
    Private Const LimiteMargenCamareroUsbBoxS4 As Integer = 37
    Private Const LimiteTotal As Integer = 104

    Private textoEstados As String
    Private textoComandos As String
    Private textoDesconexion As String
    Private textoTicketQr As String
    Private textoParametro As String
    Private textoIdiomaCamarero As String

    ''' <summary>
    ''' With no initializer, each token property reads Nothing until a constructor assigns it.
    ''' </summary>
    Public ReadOnly Property PercentToken As String
    Public ReadOnly Property QuestionToken As String
    Public ReadOnly Property CaretToken As String
    Public ReadOnly Property SemicolonToken As String
    Public ReadOnly Property EqualsToken As String
    Public ReadOnly Property AmpersandToken As String
    Public ReadOnly Property UnderscoreToken As String
End Class
