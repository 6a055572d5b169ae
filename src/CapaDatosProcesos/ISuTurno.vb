Imports System.ServiceModel

''' <summary>
''' The turn-number ("su turno") service of the second screen (MelteTix hosts it over
''' net.tcp): the till sends it the turn to show and an extra text. The contract is the host's.
''' </summary>
<ServiceContract()>
Public Interface ISuTurno
    <OperationContract()>
    Sub SuTurno(turno As String, Aux As String)
End Interface
