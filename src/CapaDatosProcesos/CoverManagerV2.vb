<Serializable>
Public Structure CoverManager_EstadoReserva
    ''' <summary>
    ''' Members are named after their numbers, so the meaning of each code lives only in its
    ''' summary.
    ''' </summary>
    Enum StatusCode As Integer
        NegativeFive = -5

        ''' <summary>
        ''' Reserva importada y anotada en RENVEREL ONE
        ''' </summary>
        NegativeFour = -4

        ''' <summary>
        ''' Reserva importada, sentado, movido a Mostradores, pendiente de facturar.
        ''' </summary>
        NegativeThree = -3

        ''' <summary>
        ''' Reserva ya pasada y facturada "a la vez" mediante lote al cierre.
        ''' </summary>
        NegativeTwo = -2

        ''' <summary>
        ''' Reserva ya sentada y cerrada, que se facturan en bloque mediante proceso de lote al cierre.
        ''' </summary>
        NegativeOne = -1

        ''' <summary>
        ''' Cancelada la reserva, aparece a modo de informacion
        ''' </summary>
        Zero = 0

        ''' <summary>
        ''' Reserva pendiente de importar y anotar
        ''' </summary>
        One = 1

        ''' <summary>
        ''' Se ha rebasado el número máximo de comensales para ese turno.
        ''' </summary>
        Two = 2

        ''' <summary>
        ''' La reserva ha sido Cancelada por el cliente, se mantiene en la lista de pendientes para continuar con el flujo
        ''' </summary>
        Three = 3

        ''' <summary>
        ''' El cliente no acudió a su reserva.
        ''' </summary>
        Four = 4

        ''' <summary>
        ''' Estado especial, se ha hecho el sentado en RENVEREL.
        ''' </summary>
        Five = 5

        ''' <summary>
        ''' Estado especial, se ha hecho el cierre de caja en RENVEREL.
        ''' </summary>
        Six = 6

        ''' <summary>
        ''' No entra en proceso, simplemente informativa.
        ''' </summary>
        NinetyNine = 99
    End Enum
    ''' <summary>
    ''' ReadOnly, so only a constructor of this structure can assign it; a default instance holds 0,
    ''' which is Zero, the cancelled state.
    ''' </summary>
    Public ReadOnly Valor As StatusCode
End Structure

<Serializable>
Public Class CoverManager_Reserva
    ''' <summary>
    ''' Dates, times and counts from the service are all kept as text; tpv_list is the only numeric
    ''' field.
    ''' </summary>
    Public Property id_reserv As String
    Public Property product As String
    Public Property date_add As String
    Public Property time_add As String
    Public Property user_name As String
    ''' <summary>
    ''' Brackets allow the reserved words Date and For as property names.
    ''' </summary>
    Public Property [date] As String
    Public Property time As String
    Public Property [for] As String
    Public Property commentary_restaurant As String
    Public Property commentary_client As String
    Public Property user_phone As String
    Public Property tables As String
    Public Property status As String
    Public Property source As String
    Public Property duration As String
    Public Property camarero As String
    Public Property is_group As String
    Public Property origin As String
    Public Property email As String
    Public Property first_name As String
    Public Property last_name As String
    Public Property pays As List(Of CoverManager_Pagos)
    Public Property tpv_list As Integer
    Public Property [ref] As String
    ''' <summary>
    ''' As a structure, zEstado is never Nothing; until it is assigned, its Valor is Zero, so a new
    ''' reservation reads as cancelled.
    ''' </summary>
    Public zEstado As CoverManager_EstadoReserva
    Public Property DescripEstado As String
End Class

''' <summary>
''' A payment taken with a reservation (its pays list): the product paid for, its description,
''' units and price, kept as the service sends them (text), as the reservation's own fields are.
''' The console shows one in its payment panel.
''' </summary>
<Serializable>
Public Class CoverManager_Pagos
    Public Property product As String
    Public Property description As String
    Public Property units As String
    Public Property price As String
End Class
