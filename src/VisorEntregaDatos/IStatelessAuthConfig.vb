''' <summary>
''' Settings contract that exposes the audiences a stateless token may target.
''' </summary>
Public Interface IStatelessAuthConfig
    ReadOnly Property ValidAudiences As IEnumerable(Of String)
End Interface
