' Cash drawer adapters share one base class. Its constructor keeps the printer row's Codigo. By
' default AbrirCajon does nothing and CajonAbierto returns False. Three subclasses pass opening on
' to the scale object they receive. One drives a POS for .NET CashDrawer and relays its status
' events through CambioEstadoCajon. One sends a control sequence to a named printer and then runs
' configured external commands. Every subclass sets GrabarAperturas to True, the serial one only
' when it gets a row.
Imports XPOS_Service
Imports Microsoft.PointOfService
Imports System.Data
Imports System.Drawing.Printing
Imports System.Text
Imports System.Web.Services.Protocols

Public Class HAL_CajonBase
    ''' <summary>
    ''' Public flag that the base leaves False; each subclass constructor turns it on, the serial
    ''' drawer only when it is given a row.
    ''' </summary>
    Public GrabarAperturas As Boolean
    Public Event CambioEstadoCajon(Abierto As Boolean)
    ''' <summary>
    ''' Printer code taken from the row's Codigo column, or 0 when no row was given.
    ''' </summary>
    Private mCodImpre As Decimal

    Public Sub New(drImpresora As DataRow)
        If drImpresora IsNot Nothing Then
            mCodImpre = CDec(drImpresora("Codigo"))
        Else
            mCodImpre = 0D
        End If
    End Sub

    Public ReadOnly Property CodigoImpresora() As Decimal
        Get
            Return mCodImpre
        End Get
    End Property

    Public Overridable Sub AbrirCajon()
    End Sub

    ''' <summary>
    ''' Default answer for devices that cannot report their state; only the POS for .NET drawer
    ''' overrides it.
    ''' </summary>
    Public Overridable Function CajonAbierto() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Lets subclasses raise CambioEstadoCajon, since a VB event can only be raised from the class
    ''' that declares it.
    ''' </summary>
    Protected Sub onCambioEstadoCajon(Abierto As Boolean)
        RaiseEvent CambioEstadoCajon(Abierto)
    End Sub
End Class
''' <summary>
''' Opening goes through the scale object passed in; drawer state is never queried, so CajonAbierto
''' keeps the base False.
''' </summary>
Public Class HAL_CajonEpelsaHomologada
    Inherits HAL_CajonBase

    Private mBalanza As HAL_BalanzaEpelsaHomologada

    Public Sub New(drImpresora As DataRow, xBalanza As HAL_BalanzaEpelsaHomologada)
        MyBase.New(drImpresora)
        mBalanza = xBalanza
        GrabarAperturas = True
    End Sub

    Public Overrides Sub AbrirCajon()
        mBalanza.AbrirCajon()
    End Sub
End Class
''' <summary>
''' Same pattern as the homologated Epelsa drawer, forwarding the opening to an Ipesa scale object.
''' </summary>
Public Class HAL_CajonIpesa
    Inherits HAL_CajonBase

    Private mBalanza As HAL_BalanzaIpesa

    Public Sub New(drImpresora As DataRow, xBalanza As HAL_BalanzaIpesa)
        MyBase.New(drImpresora)
        mBalanza = xBalanza
        GrabarAperturas = True
    End Sub

    Public Overrides Sub AbrirCajon()
        mBalanza.AbrirCajon()
    End Sub
End Class
''' <summary>
''' Same pattern again, forwarding to an Epelsa scale object.
''' </summary>
Public Class HAL_CajonEpelsa
    Inherits HAL_CajonBase

    Private mBalanza As HAL_BalanzaEpelsa

    Public Sub New(drImpresora As DataRow, xBalanza As HAL_BalanzaEpelsa)
        MyBase.New(drImpresora)
        mBalanza = xBalanza
        GrabarAperturas = True
    End Sub

    Public Overrides Sub AbrirCajon()
        mBalanza.AbrirCajon()
    End Sub
End Class
Public Class HAL_CajonPosForNet
    Inherits HAL_CajonBase

    Private WithEvents mCajon As CashDrawer
    Private mComandosExternos As String

    Public Sub New(drImpresora As DataRow, xCashDrawer As CashDrawer)
        MyBase.New(drImpresora)
        mCajon = xCashDrawer
        GrabarAperturas = True

        ' A POS for .NET device must be opened, claimed and enabled in this order before
        ' OpenDrawer or DrawerOpened can be used; Claim waits up to 3000 ms and is skipped if this
        ' instance already holds the claim.
        mCajon.Open()

        If Not mCajon.Claimed Then
            mCajon.Claim(3000)
        End If

        mCajon.DeviceEnabled = True

        Dim CaracteresDeControl As New STRCaracteresControl
        CaracteresDeControl.CopiarParametros(drImpresora)
        ' External commands come from the same printer row; if the value is blank after trimming,
        ' none are run.
        mComandosExternos = CaracteresDeControl.CmdExterno_AperturaCajon.Trim
    End Sub

    Public Overrides Sub AbrirCajon()
        ' Any exception is swallowed; if OpenDrawer throws, the external commands are skipped as
        ' well.
        Try
            mCajon.OpenDrawer()

            If mComandosExternos <> "" Then
                HAL_ComandosExternos.EjecutarComandos(mComandosExternos)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Overrides Function CajonAbierto() As Boolean
        Try
            ' A device error is reported as closed by the Return False below.
            Return mCajon.DrawerOpened
        Catch ex As Exception

        End Try
        Return False
    End Function

    Private Sub mCajon_StatusUpdateEvent(ByVal sender As Object, ByVal e As StatusUpdateEventArgs) Handles mCajon.StatusUpdateEvent
        ' A status value of 1 is reported as open and any other status value as closed.
        onCambioEstadoCajon(e.Status = 1)
    End Sub
End Class
Public Class HAL_CajonSerie
    Inherits HAL_CajonBase

    Private mNombreImpresora As String
    Private mCadenaImpresion As StringBuilderImpresion
    Private mCaracteresDeControl As STRCaracteresControl
    Private mBienConfigurado As Boolean
    Private mDispositivoOrigen As IdenticadorDispositivo

    Public Sub New(drImpresora As DataRow)
        MyBase.New(drImpresora)
        If drImpresora IsNot Nothing Then
            GrabarAperturas = True
            mNombreImpresora = CStr(drImpresora("Asignacion")).Trim

            ' Control characters are copied before the check below, which needs both a printer
            ' name and either an opening sequence or an external command.
            mCaracteresDeControl.CopiarParametros(drImpresora)

            If mNombreImpresora <> "" Then
                If mCaracteresDeControl.AperturaCajon.Trim <> "" OrElse mCaracteresDeControl.CmdExterno_AperturaCajon.Trim <> "" Then
                    mBienConfigurado = True
                End If
            End If

            ' The print string is built once here, as the opening sequence followed by a carriage
            ' return, and reused on every AbrirCajon call.
            mCadenaImpresion = New StringBuilderImpresion
            mCadenaImpresion.AppendCaracterControl(mCaracteresDeControl.AperturaCajon)
            mCadenaImpresion.AppendCaracterControl(vbCr)

            mDispositivoOrigen = New IdenticadorDispositivo
        End If
    End Sub

    Public Function BienConfigurado() As Boolean
        Return mBienConfigurado
    End Function

    Public Overrides Sub AbrirCajon()
        ' The printer name is only set when the constructor got a row, so a drawer built from
        ' Nothing does nothing here.
        If mNombreImpresora IsNot Nothing Then
            ' *** ENVIAR
            If mCadenaImpresion.StringBuilder.ToString.Trim <> "" Then
                HAL_SelectorPrnMatrix.ImprimirSeguro(mNombreImpresora, mCadenaImpresion, mDispositivoOrigen) 'PARA EVITAR EL ERROR Nª4484
            End If

            ' The external command runs whether or not a print job was sent.
            HAL_ComandosExternos.EjecutarComandos(mCaracteresDeControl.CmdExterno_AperturaCajon)
        End If
    End Sub
End Class
