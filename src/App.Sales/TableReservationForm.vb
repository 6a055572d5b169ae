Imports CapaUtil
Imports CapaDatos
Imports CapaDatos.DsPerfilReservas

Partial Public Class TableReservationForm
    Inherits FormBaseVisualConPie

#Region "Declaraciones Perfil Reservas -Hosteleria-"
    Dim CONTADOR_PERDIDA_DE_FOCO As Integer
    ''' <summary>
    ''' Starts as DateTime.MinValue rather than Nothing, so a check for "no previous date" has to
    ''' compare against that value.
    ''' </summary>
    Dim FechaAnterior As DateTime
    Dim Reserva_PerderFoco As Boolean
    Dim FechaHoraReserva As DateTime
    Dim DescuentoReserva As Decimal
    Dim ResultadoRow As PerfilReservas_LineasRow
    '
    Dim ActividadesTPV() As String
    ''' <summary>
    ''' These arrays stay Nothing until assigned, so reading their Length or any element before then
    ''' throws NullReferenceException.
    ''' </summary>
    Dim HorasActividadesTPV() As DateTime
    Dim HorasAperturaActividadesTPV() As DateTime
    Dim FamilysActividadesTPV() As String
    Dim SubFamilysActividadesTPV() As String
    Dim ColoresActividadesTPV() As String
    Dim TipoMovTPVActividadesTPV() As String
    Dim NotasActividadesTPV() As String
    Dim NumComensalesActividadesTPV() As String '----------> Vector para guardar el numero de comensales máximos por actividad
    '
    Dim NumActividad As Integer
    Dim AcumMesas As Integer
    Dim MesaEncontrada As Integer
    Dim MesaEncontrada_TODASMESAS As Integer
    Dim MesaEncontrada_EncontradaMesa As Integer
    Dim CodigoClienteReserva As Integer '----> Si es un Cliente del HOTEL o Clientes del Grupo ya da su codigo, sino debe ponerlo manualmente.
    Dim MantenerPaneles As Integer
    Dim TotalMesas As Integer
    Dim TotalPrevistoReserva As Decimal
    Dim Sala As String
    Dim NumeroMesas As Integer
    ''' <summary>
    ''' Nothing until assigned, so its Rows cannot be read before then.
    ''' </summary>
    Dim TablaMesas As DataTable
#End Region 'Zona Declarar Reservas

End Class
