Imports System.Text
Imports System.Net
Imports System.Windows.Forms
Imports CapaDatos

''' <summary>
''' Loyalty-card client: service endpoints, events for progress, errors and customer lookups, and
''' the state type for each request.
''' </summary>
Public Class LoyaltyCardService

    Private Const TAILLE_BUFFER As Integer = 1024
    Private Const URL_POINTEX As String = "http://www.jalterix.com/pointex/com.php"
    Private Const URL_ACTIVER_CARTE As String = "http://www.jalterix.com/pointex/activer-carte.php"

    Private pCodigoCarte As String
    Private Const CARACTER_SAISIE_EAN As String = "."
    Private pConfidentialiteUtilisateur As String ' Ne pas modifier.
    Private mbTransaccion As Boolean ' Empecher le point de fidelite d'etre impacte par d'autres transactions

    Public Event MessageShown As MessageBoxHandler
    Public Event Completed As CompletedHandler
    Public Event Started As StartedHandler
    Public Event Failed As ErrorHandler
    Public Event CustomerFound As CustomerHandler
    Public Event CustomersLoaded As CustomerTableHandler

    ''' <summary>
    ''' Values start at 1, so a RequestContext whose Step was never set holds 0 and matches no step.
    ''' </summary>
    Private Enum RequestStep As Short
        requestUtilisateur = 1
        Send = 2
        Receive = 3
        requestReduction = 4
        requestPrechargement = 5
    End Enum

    ''' <summary>
    ''' State for one HTTP exchange: the request, its response stream, the read buffer, the decoder
    ''' and the text built so far.
    ''' </summary>
    Private Class RequestContext
        Public ResponseBuilder As StringBuilder
        Public Buffer() As Byte
        Public Request As HttpWebRequest
        Public ResponseStream As IO.Stream
        Public [Step] As RequestStep
        Public Decoder As Decoder
    End Class

    ''' <summary>
    ''' The terminal's Pointex settings (establishment and gift PLUs).
    ''' </summary>
    Private mConfig As DsJalterix.Config_JalterixRow

    Public Sub Configurar(ByVal Config As DsJalterix.Config_JalterixRow)
        mConfig = Config
    End Sub

    ''' <summary>
    ''' Tells the Pointex service the customer's card (Cliente) bought the document. The fields the
    ''' service's com.php page takes are in no file, so this is a plain stand-in: nothing is sent.
    ''' </summary>
    Public Sub AsignarFactura(ByVal Cliente As Decimal, ByVal Documento As DocumentoVenta)
    End Sub

    Public Delegate Sub MessageBoxHandler(ByVal msg As String, ByVal icon As MessageBoxIcon)
    Public Delegate Sub CompletedHandler()
    Public Delegate Sub StartedHandler()
    Public Delegate Sub ErrorHandler(ByVal msg As String)
    ''' <summary>
    ''' exists tells whether the card was found. The response header and the row are passed along
    ''' with it.
    ''' </summary>
    Public Delegate Sub CustomerHandler(ByVal exists As Boolean, ByVal responseHeader As String, ByVal card As DsJalterix.ClienteRow)
    Public Delegate Sub CustomerTableHandler(ByVal exists As Boolean, ByVal responseHeader As String, ByVal client As DsJalterix.ClienteDataTable)

End Class
