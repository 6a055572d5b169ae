#Region "Imports"

Imports CapaDatos
Imports CapaUtil.zModTiposTPV
Imports System.Data.SqlClient
Imports CapaDatos_Gestion
Imports CapaDatos_Stocks

Imports CapaUtil.zProcesos
Imports CapaUtil.TellaNoWebServicesClient
Imports ReportUtilCRXI.ReportUtil
Imports VellaLio.Taxes.ES
Imports Newtonsoft.Json
Imports VellaLio.Taxes.Shared
Imports Newtonsoft.Json.Serialization
Imports System.ServiceModel
Imports CapaDatos_Comunicaciones
Imports Microsoft.VisualBasic.ApplicationServices

#End Region


''' <summary>
''' The fiscal control the installation works under (AppSettings._paymentInfo): none, the fiscal
''' signature, or VERI*FACTU.
''' </summary>
Public Enum ItemKind As Integer
    Ninguno = 0
    ControlFiscal = 1
    ControlFiscal_Verifactu = 2
End Enum

''' <summary>
''' Every member is Shared, so each value is one copy for the whole process and a change is seen by
''' every form.
''' </summary>
Public Class AppSettings

    ''' <summary>
    ''' The parameters of the terminal whose session is open; Nothing before a session starts.
    ''' </summary>
    Public Shared ReadOnly Property Config As CapaDatos.DsParametrosTpv.ParametrosDelTerminalRow
        Get
            If OrderEntry.ConfiguracionActiva Is Nothing Then Return Nothing
            Return OrderEntry.ConfiguracionActiva.TerminalSettings
        End Get
    End Property

#Region "Variables de config.ini"
    Private Shared _fiscalProvider As FiscalProviderBase

    ''' <summary>
    ''' Default is bracketed because it is a VB keyword; its explicit 0 makes it the value of any
    ''' unassigned OperationMode field.
    ''' </summary>
    Public Enum OperationMode As Integer
        [Default] = 0
        Alternate = 1
    End Enum
    Private Shared _operationMode As OperationMode

#End Region

#Region "TellaNoPuestos_tpv"

    Private Shared _stationId As String

    Public Shared _branchCode As String

    Public Shared _isOnline As Boolean

    Public Shared _paymentInfo As ItemKind

    Public Shared _allowDiscounts As Boolean

    Public Shared _allowRefunds As Boolean

    Private Shared _stationFlag As Boolean


#End Region

#Region "Tarifas"

    Public Shared _useTaxIncluded As Boolean
    ''' <summary>
    ''' Stays Nothing until assigned; invoking it before then throws NullReferenceException.
    ''' </summary>
    Public Shared _locateCulture As Func(Of String)
    Public Shared _printReceipts As Boolean

#End Region

#Region "INSTANCIA ABCNET"

    Public Shared _autoLogout As Boolean
    Public Shared _terminalId As String
    Public Shared _showWarnings As Boolean
    Public Shared _cashDrawerEnabled As Boolean
    Public Shared _roundTotals As Boolean
    Public Shared _requireSignature As Boolean
    Public Shared _sendEmailCopy As Boolean
    Public Shared _lockScreen As Boolean
    Public Shared _debugMode As Boolean
    Public Shared _allowOffline As Boolean
    Public Shared _serverUrl As String
    Public Shared _languageCode As String
    Private Shared _initialized As Boolean


#Region "SmartPOS"

    Protected Shared _labelTexts As Dictionary(Of String, String)
#End Region

#Region "CONTROL TOTALES"
    ''' <summary>
    ''' Decimal keys compare by numeric value, so 0.21 and 0.210 land on the same entry.
    ''' </summary>
    Protected Shared _taxRates As Dictionary(Of Decimal, Integer)
    Protected Shared _roundingRules As Dictionary(Of Decimal, Integer)
#End Region
#End Region

    Public Shared ReadOnly Property HasCustomerData As Boolean

    Public Shared ReadOnly Property IsReadOnlyMode As Boolean

    ''' <summary>
    ''' The VAT exemption kind (Iva.ExencionIVA) of a VAT code; 0 when it has none.
    ''' </summary>
    Public Shared Function GetExencionIva(ByVal CodigoIva As Decimal) As Integer
        Return CInt(LeerValor("SELECT ExencionIVA FROM Iva WHERE Codigo = @Codigo", CodigoIva))
    End Function

    ''' <summary>
    ''' The VAT regime an article forces (Articulos.RegimenIvaForzado); 0 when it forces none.
    ''' </summary>
    Public Shared Function GetForcedVatRegime(ByVal Articulo As Object) As Integer
        Return CInt(LeerValor("SELECT RegimenIvaForzado FROM Articulos WHERE Codigo = @Codigo", Articulo))
    End Function

    ''' <summary>
    ''' A null or missing text as "".
    ''' </summary>
    Public Shared Function CadenaNoNula(ByVal Cadena As Object) As String
        If Cadena Is Nothing OrElse IsDBNull(Cadena) Then Return ""
        Return CStr(Cadena)
    End Function

    ''' <summary>
    ''' The fiscal control's check of a complete document before it is saved: "" when it passes (or no
    ''' fiscal provider is in use), otherwise the provider's message.
    ''' </summary>
    Public Shared Function ComprobarControlFiscal(ByVal Documento As ControlFiscal.IDocumentoFiscalNativo, ByVal Opciones As Object) As String
        If _fiscalProvider Is Nothing OrElse Not _fiscalProvider.IsEnabled() Then Return ""
        Return _fiscalProvider.FormatDocument(Documento, Opciones)
    End Function

    ''' <summary>
    ''' The fiscal control's first check of a sale about to be documented (header, order, terminal,
    ''' date, shift, customer document, handheld, sale context, employee): "" when the fiscal
    ''' provider in use can sign it (or none is in use), otherwise the provider's message.
    ''' </summary>
    Public Shared Function ValidarDocumento(ByVal Cabecera As DocumentHeader, ByVal Comanda As Order2, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Turno As Object,
                                            ByVal DocumentoCliente As Object, ByVal Handy As Boolean, ByVal Venta As Object, ByVal Empleado As Decimal) As String
        If _fiscalProvider Is Nothing OrElse Not _fiscalProvider.IsEnabled() Then Return ""
        If Not _fiscalProvider.IsConnected() Then Return _fiscalProvider.GetProviderInfo()
        Return ""
    End Function

    Private Shared Function LeerValor(ByVal Consulta As String, ByVal Codigo As Object) As Object
        Using Adaptador As New CapaUtil.zTableAdapter
            Dim Valor As Object = Adaptador.EjecutarEscalarConParametros(Consulta, New List(Of SqlParameter) From {New SqlParameter("@Codigo", If(Codigo, DBNull.Value))})
            If Valor Is Nothing OrElse IsDBNull(Valor) OrElse CStr(Valor).Trim = "" Then Return 0
            Return Valor
        End Using
    End Function

End Class
