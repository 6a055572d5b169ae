''' <summary>
''' Contract to emit a DsEmisionCocina dataset, or to send a text message about one order header to
''' an employee code, returning a Boolean.
''' </summary>
Public Interface IAvisosDeCocina
    Sub Emitir(ByVal dsEmision As DsEmisionCocina)

    Function EmitirMensajeSimple(ByVal dsEmision As DsMonitorCocina.CabeceraComandaRow, ByVal Msg As String, ByVal CodEmpleadoDestino As Integer) As Boolean

End Interface
