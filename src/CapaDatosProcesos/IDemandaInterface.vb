' Defines small read-only record shapes for shipment and delivery data, each grouping related
' values: product identity, location, carrier and service, an address broken down from country to
' floor and door, coordinates, time windows, dimensions and package counts, payment and exchange,
' periods and free text. Every value is a String, even numeric-looking ones such as weights,
' coordinates and rates, so parsing and checking fall to whoever reads them. The classes hold no
' references to one another and have no methods.
Imports CapaUtil

''' <summary>
''' Weight here is a separate property from DimensionInfo.Weight, and the two classes share no
''' storage.
''' </summary>
Public Class ProductIdentity
    Private _prefix As String

    ''' <summary>
    ''' ReadOnly auto-properties can be assigned only in a constructor or inside the class through
    ''' their hidden backing fields, such as _ProductCode.
    ''' </summary>
    Public ReadOnly Property ProductCode As String
    Public ReadOnly Property Barcode As String
    Public ReadOnly Property Reference As String
    Public ReadOnly Property Lot As String
    Public ReadOnly Property Serial As String
    Public ReadOnly Property Expiry As String
    Public ReadOnly Property Weight As String
    Public ReadOnly Property Sku As String
    Public ReadOnly Property Batch As String
    Public ReadOnly Property Origin As String
End Class

Public Class LocationInfo
    Private _prefix As String

    Public ReadOnly Property Address As String
    Public ReadOnly Property Zone As String
End Class

Public Class ShipmentInfo
    Private _prefix As String

    Public ReadOnly Property Channel As String
    Public ReadOnly Property Carrier As String
    Public ReadOnly Property Route As String
    Public ReadOnly Property Priority As String
    Public ReadOnly Property Volume As String
    Public ReadOnly Property Packages As String
    Public ReadOnly Property Service As String
    ''' <summary>
    ''' Height also appears on DimensionInfo, and the two are independent values.
    ''' </summary>
    Public ReadOnly Property Height As String
    Public ReadOnly Property Tracking As String
End Class

Public Class DestinationInfo
    Private _prefix As String

    Public ReadOnly Property Destination As String
End Class

Public Class ContactInfo
    Private _prefix As String

    Public ReadOnly Property Sender As String
    Public ReadOnly Property Receiver As String
    Public ReadOnly Property Contact As String
    Public ReadOnly Property Phone As String
End Class

Public Class CountryInfo
    Private _prefix As String

    Public ReadOnly Property Country As String
End Class

Public Class RegionInfo
    Private _prefix As String

    Public ReadOnly Property Region As String
End Class

Public Class CityInfo
    Private _prefix As String

    ''' <summary>
    ''' PostalCode is text, so leading zeros and letters are kept as written.
    ''' </summary>
    Public ReadOnly Property PostalCode As String
    Public ReadOnly Property City As String
End Class

Public Class StreetInfo
    Private _prefix As String

    Public ReadOnly Property Street As String
End Class

Public Class NumberInfo
    Private _prefix As String

    Public ReadOnly Property Number As String
End Class

Public Class UnitInfo
    Private _prefix As String

    Public ReadOnly Property Floor As String
    Public ReadOnly Property Door As String
End Class

Public Class AccessInfo
    Private _prefix As String

    Public ReadOnly Property Stairs As String
    Public ReadOnly Property Elevator As String
End Class

Public Class GeoInfo
    Private _prefix As String

    ''' <summary>
    ''' Coordinates are strings with no format or range check here, so any conversion to numbers
    ''' must handle the decimal separator of the culture in use.
    ''' </summary>
    Public ReadOnly Property Latitude As String
    Public ReadOnly Property Longitude As String
    Public ReadOnly Property Altitude As String
End Class

Public Class TimeInfo
    Private _prefix As String

    Public ReadOnly Property Schedule As String
    Public ReadOnly Property Window As String
    Public ReadOnly Property Slot As String
    Public ReadOnly Property Timezone As String
End Class

Public Class DimensionInfo
    Private _prefix As String

    Public ReadOnly Property Width As String
    Public ReadOnly Property Height As String
    Public ReadOnly Property Length As String
    ''' <summary>
    ''' Package counts are kept per container kind, each as text, alongside the overall width,
    ''' height, length and weight.
    ''' </summary>
    Public ReadOnly Property Pallets As String
    Public ReadOnly Property Crates As String
    Public ReadOnly Property Bags As String
    Public ReadOnly Property Boxes As String
    Public ReadOnly Property Drums As String
    Public ReadOnly Property Kegs As String
    Public ReadOnly Property Bundles As String
    Public ReadOnly Property Weight As String
End Class

Public Class PaymentInfo
    Private _prefix As String

    Public ReadOnly Property Payer As String
    Public ReadOnly Property Payee As String
    Public ReadOnly Property Fee As String
End Class

Public Class ExchangeInfo
    Private _prefix As String

    Public ReadOnly Property Currency As String
    Public ReadOnly Property Rate As String
End Class

Public Class PeriodInfo
    Private _prefix As String

    Public ReadOnly Property Begin As String
    Public ReadOnly Property Middle As String
    ''' <summary>
    ''' End is a Visual Basic keyword, so the name is bracketed; after a dot, callers can write .End
    ''' without brackets.
    ''' </summary>
    Public ReadOnly Property [End] As String
End Class

Public Class RangeInfo
    Private _prefix As String

    ''' <summary>
    ''' Start and Finish mirror PeriodInfo's Begin and End but have no middle point.
    ''' </summary>
    Public ReadOnly Property Start As String
    Public ReadOnly Property Finish As String
End Class

Public Class NoteInfo
    Private _prefix As String

    Public ReadOnly Property Note As String
End Class

Public Class CommentInfo
    Private _prefix As String

    Public ReadOnly Property Comment As String
End Class

Partial Public Class SignatureInfo
    ''' <summary>
    ''' SignatureInfo is declared Partial, so its members may be split across more than one
    ''' declaration in the project.
    ''' </summary>
    Private _prefix As String

    Public ReadOnly Property Signature As String
End Class
