' Serializable data holders with no behaviour: each class only stores values in private backing
' fields behind public get/set properties. The classes connect through shared identifier values.
' An AddRoomCharge names a booking room with the same idBookingRoomIndex that
' RoomInformationResponse carries. Each AddRoomCharge_ProductionCharge refers to a production
' header by the idCfgItemProductionHeader found on ProductionArea, and to a tax by the idTax found
' on Tax. No class validates, trims or converts what it is given, so whatever a caller assigns is
' exactly what is stored and serialized.
Namespace Hestia.Model
#Region "Model"

    <Serializable()>
    Public Class Authentication

        Private _idClient As String
        Private _username As String
        ''' <summary>
        ''' Kept as a plain String. Because the class is marked Serializable, this field is written
        ''' out along with the other two whenever an instance is serialized.
        ''' </summary>
        Private _password As String


        Public Property idClient() As String
            Get
                Return _idClient
            End Get
            Set(ByVal value As String)
                _idClient = value

            End Set
        End Property

        Public Property username() As String

            Get
                Return _username
            End Get
            Set(ByVal value As String)
                _username = value

            End Set
        End Property

        Public Property password() As String

            Get
                Return _password
            End Get
            Set(ByVal value As String)
                _password = value

            End Set
        End Property

    End Class

    <Serializable()>
    Public Class AuthenticationResponse

        ''' <summary>
        ''' A new instance has Nothing here until the setter is called. No expiry or format is
        ''' tracked alongside the token.
        ''' </summary>
        Private _token As String

        Public Property token() As String

            Get
                Return _token
            End Get
            Set(ByVal value As String)
                _token = value
            End Set
        End Property

    End Class

    <Serializable()>
    Public Class Tax

        Private _idTax As String
        Private _name As String
        ''' <summary>
        ''' Decimal keeps the exact value assigned, for example 21.5. No range is checked, so
        ''' negative values or values above 100 are stored unchanged. The Decimal-keyed tax-id
        ''' dictionary in EndpointRegistry's entry uses the same type, so a percentage read here can
        ''' be used directly as a key there.
        ''' </summary>
        Private _percentage As Decimal

        Public Property idTax() As String
            Get
                Return _idTax
            End Get
            Set(ByVal value As String)
                _idTax = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Property percentage() As Decimal
            Get
                Return _percentage
            End Get
            Set(ByVal value As Decimal)
                _percentage = value
            End Set
        End Property

    End Class

    <Serializable()>
    Public Class ProductionArea


        ''' <summary>
        ''' Holds the same identifier that AddRoomCharge_ProductionCharge.idCfgItemProductionHeader
        ''' refers to, which is how a charge line is tied to one of these entries.
        ''' </summary>
        Private _idCfgItemProductionHeader As String
        Private _idProductionArea As String
        Private _idEstablishment As String
        Private _name As String
        ''' <summary>
        ''' Held as a single String despite the name. No splitting or parsing is done here.
        ''' </summary>
        Private _lstProductionMode As String


        Public Property idCfgItemProductionHeader() As String
            Get
                Return _idCfgItemProductionHeader
            End Get
            Set(ByVal value As String)
                _idCfgItemProductionHeader = value
            End Set
        End Property

        Public Property idProductionArea() As String
            Get
                Return _idProductionArea
            End Get
            Set(ByVal value As String)
                _idProductionArea = value
            End Set
        End Property

        Public Property idEstablishment() As String
            Get
                Return _idEstablishment
            End Get
            Set(ByVal value As String)
                _idEstablishment = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Property lstProductionMode() As String
            Get
                Return _lstProductionMode
            End Get
            Set(ByVal value As String)
                _lstProductionMode = value
            End Set
        End Property

    End Class

    <Serializable()>
    Public Class RoomInformationResponse

        Private _error As String
        Private _idBookingRoomIndex As String
        Private _bookingNumber As String
        Private _roomTypeName As String
        Private _roomName As String
        Private _regimeName As String
        ''' <summary>
        ''' Both dates are stored as raw strings. Nothing here parses them or checks that startDate
        ''' comes before endDate.
        ''' </summary>
        Private _startDate As String
        Private _endDate As String
        ''' <summary>
        ''' Has no initializer, so it stays Nothing until a list is assigned. Callers must check for
        ''' Nothing before iterating it.
        ''' </summary>
        Private _contactList As Collections.Generic.List(Of String)

        ''' <summary>
        ''' Brackets are needed because Error is a Visual Basic keyword. The property name itself is
        ''' still error.
        ''' </summary>
        Public Property [error]() As String

            Get
                Return _error
            End Get
            Set(ByVal value As String)
                _error = value
            End Set
        End Property

        Public Property idBookingRoomIndex() As String

            Get
                Return _idBookingRoomIndex
            End Get
            Set(ByVal value As String)
                _idBookingRoomIndex = value

            End Set
        End Property

        Public Property bookingNumber() As String

            Get
                Return _bookingNumber
            End Get
            Set(ByVal value As String)
                _bookingNumber = value

            End Set
        End Property

        Public Property roomTypeName() As String

            Get
                Return _roomTypeName
            End Get
            Set(ByVal value As String)
                _roomTypeName = value

            End Set
        End Property

        Public Property roomName() As String

            Get
                Return _roomName
            End Get
            Set(ByVal value As String)
                _roomName = value

            End Set
        End Property

        Public Property regimeName() As String

            Get
                Return _regimeName
            End Get
            Set(ByVal value As String)
                _regimeName = value

            End Set
        End Property

        Public Property startDate() As String

            Get
                Return _startDate
            End Get
            Set(ByVal value As String)
                _startDate = value

            End Set
        End Property

        Public Property endDate() As String

            Get
                Return _endDate
            End Get
            Set(ByVal value As String)
                _endDate = value

            End Set
        End Property

        Public Property contactList() As Collections.Generic.List(Of String)

            Get
                Return _contactList
            End Get
            Set(ByVal value As Collections.Generic.List(Of String))
                _contactList = value


            End Set

        End Property

    End Class

    <Serializable()>
    Public Class AddRoomCharge

        Private _ixverentionIdentifier As String
        ''' <summary>
        ''' Matches RoomInformationResponse.idBookingRoomIndex, which links a charge request to the
        ''' room information it applies to.
        ''' </summary>
        Private _idBookingRoomIndex As String
        ''' <summary>
        ''' Starts as Nothing, not as an empty list. A caller must assign a list before adding any
        ''' charge lines.
        ''' </summary>
        Private _productionChargeList As List(Of AddRoomCharge_ProductionCharge)


        Public Property ixverentionIdentifier() As String
            Get
                Return _ixverentionIdentifier
            End Get
            Set(ByVal value As String)
                _ixverentionIdentifier = value
            End Set
        End Property

        Public Property idBookingRoomIndex() As String
            Get
                Return _idBookingRoomIndex
            End Get
            Set(ByVal value As String)
                _idBookingRoomIndex = value
            End Set
        End Property

        Public Property productionChargeList() As List(Of AddRoomCharge_ProductionCharge)
            Get
                Return _productionChargeList
            End Get
            Set(ByVal value As List(Of AddRoomCharge_ProductionCharge))
                _productionChargeList = value
            End Set
        End Property

    End Class


    <Serializable()>
    Public Class AddRoomCharge_ProductionCharge

        Private _idCfgItemProductionHeader As String
        ''' <summary>
        ''' Refers to Tax.idTax. The amount beside it is stored as a plain Decimal, with no rounding
        ''' or tax applied here.
        ''' </summary>
        Private _idTax As String
        Private _amount As Decimal
        Private _observations As String

        Public Property idCfgItemProductionHeader() As String
            Get
                Return _idCfgItemProductionHeader
            End Get
            Set(ByVal value As String)
                _idCfgItemProductionHeader = value
            End Set
        End Property

        Public Property idTax() As String
            Get
                Return _idTax
            End Get
            Set(ByVal value As String)
                _idTax = value
            End Set
        End Property

        Public Property amount() As Decimal
            Get
                Return _amount
            End Get
            Set(ByVal value As Decimal)
                _amount = value
            End Set
        End Property

        Public Property observations() As String
            Get
                Return _observations
            End Get
            Set(ByVal value As String)
                _observations = value
            End Set
        End Property

    End Class

    <Serializable()>
    Public Class GenericResponse

        ''' <summary>
        ''' On a fresh instance, success is False, errCode is 0 and message is Nothing. A response
        ''' that never sets these fields therefore reads as unsuccessful.
        ''' </summary>
        Private _success As Boolean
        Private _message As String
        Private _errCode As Integer

        Public Property success() As Boolean
            Get
                Return _success
            End Get
            Set(ByVal value As Boolean)
                _success = value
            End Set
        End Property

        Public Property message() As String
            Get
                Return _message
            End Get
            Set(ByVal value As String)
                _message = value
            End Set
        End Property

        Public Property errCode() As Integer

            Get
                Return _errCode
            End Get
            Set(ByVal value As Integer)
                _errCode = value
            End Set
        End Property

    End Class
#End Region

End Namespace
