Public Class ShiftManager
    Private configSuTurno As CapaDatos.DsConfigSuTurno.Config_SuTurnoRow
    Private suTurno As CapaDatosProcesos.ISuTurno
    ''' <summary>
    ''' A compile-time constant of three; it cannot be changed from configuration.
    ''' </summary>
    Private Const usbBoxSuTurnoNumSignosUsbBox As Integer = 3
    Private contadorSignos As Integer
    Private tieneUserCtrlProgresoDibujoComunicacion As Boolean
    Private estiloLuces As Integer

    Public ReadOnly Property IsShiftOpen As Boolean
    Public ReadOnly Property IsShiftClosed As Boolean
End Class
