' Gathers one product's context as private fields: a string id, plus one info object each for
' identity, location, shipment, destination, contact, the address parts, geographic position,
' time, dimensions, payment, exchange, period, range, note, comment and signature.
Imports CapaUtil

Public Class ProductContext
#Region " Miembros "
  Private _id As String
  Private _identidad As ProductIdentity
  Private _ubicacion As LocationInfo
  Private _envio As ShipmentInfo
  Private _destino As DestinationInfo
  Private _contacto As ContactInfo
  Private _pais As CountryInfo
  Private _region As RegionInfo
  Private _ciudad As CityInfo
  Private _calle As StreetInfo
  Private _numero As NumberInfo
  Private _unidad As UnitInfo
  Private _acceso As AccessInfo
  Private _geo As GeoInfo
  Private _tiempo As TimeInfo
  Private _dimensiones As DimensionInfo
  Private _pago As PaymentInfo
  Private _cambio As ExchangeInfo
  Private _periodo As PeriodInfo
  Private _rango As RangeInfo
  Private _nota As NoteInfo
  Private _comentario As CommentInfo
  Private _firma As SignatureInfo

#End Region
End Class
