''' <summary>
''' Read-only holder of a LantaZa.ProtoSalonEstadoMesas reference; no setter is exposed.
''' </summary>
Public Class TableStateHolder
  Private _tableStates As LantaZa.ProtoSalonEstadoMesas
  Public ReadOnly Property TableStates As LantaZa.ProtoSalonEstadoMesas
    Get
      Return _tableStates
    End Get
  End Property
End Class
