''' <summary>
''' Clase que comprueba si un NIF o NIE de Vendedor es válido o no
''' </summary>
Public Class ValidadorNIF_Vendedor

    ''' <summary>
    ''' Comprueba si un NIF o NIE español es válido o no. Devuelve una cadena vacía si se ha podido comprobar, o el error de validación si no lo es
    ''' </summary>
    Public Shared Function Comprobar(sNIF As String, Optional EsEspaya As Boolean = True) As String

        ' Returns "" for a valid ID, or the validation message from ParticipanteFiscal.
        ' Non-Spanish IDs are checked as residence-country IDs with one fixed country code,
        ' whatever the seller's country.
        Dim ServicioParticipante As ParticipanteFiscal

        If EsEspaya Then
            ServicioParticipante = New ParticipanteFiscal(sNIF, ParticipanteFiscal.EnumTipoID.T01_NIF, (724))
        Else
            ServicioParticipante = New ParticipanteFiscal(sNIF, ParticipanteFiscal.EnumTipoID.T04_IDEnPaisResidencia, (250))
        End If

        Return ServicioParticipante.ValorID_Error

    End Function


End Class
