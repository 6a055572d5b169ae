Imports CapaDatos

''' <summary>
''' A till's payment gateway settings (Config_VisaPaylink, GeneralConfig) with its gateway lines
''' (Config_VisaPayLink_HTTP_Lineas) as Lin(1), read by terminal.
''' </summary>
Public Class GatewayConfigData
    Inherits CapaUtil.zMantenimiento

    Public GeneralConfig As DsConfigPasarelaPago.Config_VisaPaylinkRow

    Public Sub New()
        MyBase.New(0)
        Dim Datos As New DsConfigPasarelaPago
        Datos.Config_VisaPaylink.PrimaryKey = {Datos.Config_VisaPaylink.TerminalColumn}
        ' The designer's key (Linea, Terminal) is dropped first: a key of the same columns would be
        ' kept in its own order, and the lines are read by their leading key column, the terminal.
        Datos.Config_VisaPayLink_HTTP_Lineas.Constraints.Clear()
        Datos.Config_VisaPayLink_HTTP_Lineas.PrimaryKey = {Datos.Config_VisaPayLink_HTTP_Lineas.TerminalColumn, Datos.Config_VisaPayLink_HTTP_Lineas.LineaColumn}
        EnlaceCabecera(Datos.Config_VisaPaylink)
        EnlaceLineas(1, Datos.Config_VisaPayLink_HTTP_Lineas)
    End Sub

    Protected Overrides Sub EnlaceTipadoCabecera(ByRef dr As DataRow)
        GeneralConfig = CType(dr, DsConfigPasarelaPago.Config_VisaPaylinkRow)
    End Sub

    ''' <summary>
    ''' The gateway settings of the terminal, or Nothing when it has none.
    ''' </summary>
    Public Shared Function ObtenerConfiguracionTerminal(ByVal Terminal As Decimal) As DsConfigPasarelaPago.Config_VisaPaylinkRow
        Dim Config As New GatewayConfigData
        If Config.Leer(Terminal) Then Return Config.GeneralConfig
        Return Nothing
    End Function
End Class
