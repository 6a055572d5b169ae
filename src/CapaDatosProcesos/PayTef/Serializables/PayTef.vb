Namespace PayTef.Serializables

    ''' <summary>
    ''' Reuses PayTef_ParametersRealizarTransaccion, so a change to that class also changes this
    ''' request.
    ''' </summary>
    <Serializable()>
    Public Class PayTef_DatosRealizarDevolucion

        ''' <summary>
        ''' Because the class is marked Serializable, runtime formatters write the private fields
        ''' rather than the properties, so renaming _authentication or _parameters changes this
        ''' object's stored form even though its public shape stays the same.
        ''' </summary>
        Private _authentication As PayTef_Authentication
        Private _parameters As PayTef_ParametersRealizarTransaccion

        Public Property authentication() As PayTef_Authentication

            Get
                Return _authentication
            End Get
            Set(ByVal value As PayTef_Authentication)
                _authentication = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns whatever was last assigned and creates nothing itself, so reading
        ''' parameters.amount before a set throws NullReferenceException.
        ''' </summary>
        Public Property parameters() As PayTef_ParametersRealizarTransaccion

            Get
                Return _parameters
            End Get
            Set(ByVal value As PayTef_ParametersRealizarTransaccion)
                _parameters = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Pairs authentication with parameters. Both are Nothing until set.
    ''' </summary>
    <Serializable()>
    Public Class PayTef_DatosObtenerTransaccion

        ''' <summary>
        ''' The field layout matches the other wrappers, and only the type of _parameters tells them
        ''' apart, so code building a request picks the wrapper by the parameter type it needs.
        ''' </summary>
        Private _authentication As PayTef_Authentication
        Private _parameters As PayTef_ParametersObtenerTransaccion

        Public Property authentication() As PayTef_Authentication

            Get
                Return _authentication
            End Get
            Set(ByVal value As PayTef_Authentication)
                _authentication = value
            End Set
        End Property

        ''' <summary>
        ''' This property is typed to PayTef_ParametersObtenerTransaccion, so this wrapper cannot
        ''' carry the parameter types used by the other wrappers.
        ''' </summary>
        Public Property parameters() As PayTef_ParametersObtenerTransaccion

            Get
                Return _parameters
            End Get
            Set(ByVal value As PayTef_ParametersObtenerTransaccion)

                ' Assignment replaces the previous parameters outright. Nothing is merged or
                ' validated here, so assigning Nothing is accepted and clears them.
                _parameters = value

            End Set
        End Property

    End Class

    ''' <summary>
    ''' A new instance has every string set to Nothing and amount set to 0. Nothing here rejects a
    ''' zero or negative amount.
    ''' </summary>
    <Serializable()>
    Public Class PayTef_ParametersRealizarTransaccion

        ''' <summary>
        ''' Each private field backs one lowercase property of matching name. A formatter that reads
        ''' fields sees the underscored names, and one that reads properties sees the lowercase
        ''' ones.
        ''' </summary>
        Private _type As String
        ''' <summary>
        ''' This is an Integer, unlike the Decimal amounts elsewhere. If the conversion uses CInt,
        ''' it rounds half to even: 12.5 becomes 12 and 13.5 becomes 14.
        ''' </summary>
        Private _amount As Integer
        Private _cardNumber As String
        Private _expiracyDate As String
        Private _reference As String
        Private _tcod As String
        Private _previousTransaction As String

        Public Property type() As String
            Get
                Return _type
            End Get
            Set(ByVal value As String)
                _type = value

            End Set
        End Property

        Public Property amount() As Integer
            Get
                Return _amount
            End Get
            Set(ByVal value As Integer)
                ' Any Integer from -2147483648 to 2147483647 is stored as given, so a caller
                ' converting a larger value must deal with the overflow before it reaches this
                ' setter.
                _amount = value

            End Set
        End Property

        Public Property cardNumber() As String
            Get
                Return _cardNumber
            End Get
            Set(ByVal value As String)
                _cardNumber = value

            End Set
        End Property

        ''' <summary>
        ''' The name is kept as written because a serializer that uses property names sends exactly
        ''' this spelling.
        ''' </summary>
        Public Property expiracyDate() As String
            Get
                Return _expiracyDate
            End Get
            Set(ByVal value As String)
                ' The value is held as a String, so no date parsing or range check happens here.
                ' Its format is whatever the caller supplies.
                _expiracyDate = value

            End Set
        End Property

        Public Property reference() As String
            Get
                Return _reference
            End Get
            Set(ByVal value As String)
                _reference = value

            End Set
        End Property

        Public Property tcod() As String
            Get
                Return _tcod
            End Get
            Set(ByVal value As String)
                _tcod = value

            End Set
        End Property

        ''' <summary>
        ''' This stays Nothing unless a caller sets it, so any code reading it must allow for an
        ''' unset value.
        ''' </summary>
        Public Property previousTransaction() As String
            Get
                Return _previousTransaction
            End Get
            Set(ByVal value As String)
                _previousTransaction = value

            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same authentication and parameters pairing as the other request wrappers. Both are Nothing
    ''' until assigned.
    ''' </summary>
    <Serializable()>
    Public Class PayTef_DatosIniciarTransaccion

        ''' <summary>
        ''' Authentication uses the same PayTef_Authentication type as the other wrappers, so a
        ''' change to that type reaches every request built with them.
        ''' </summary>
        Private _authentication As PayTef_Authentication
        Private _parameters As PayTef_ParametersIniciarTransaccion

        Public Property authentication() As PayTef_Authentication

            Get
                Return _authentication
            End Get
            Set(ByVal value As PayTef_Authentication)
                _authentication = value

            End Set
        End Property

        Public Property parameters() As PayTef_ParametersIniciarTransaccion

            Get
                Return _parameters
            End Get
            Set(ByVal value As PayTef_ParametersIniciarTransaccion)
                ' Like the other setters, this stores the value directly and does not check that
                ' authentication was set first. The two properties can be filled in any order.
                _parameters = value

            End Set
        End Property

    End Class

    ''' <summary>
    ''' Every field is optional. Values are stored as given, with no trimming or checks.
    ''' </summary>
    <Serializable()>
    Public Class PayTef_Address

        ''' <summary>
        ''' These seven fields are independent. No code here ties postCode to country or requires
        ''' addressLine1 before addressLine2 or addressLine3.
        ''' </summary>
        Private _state As String
        Private _city As String
        Private _postCode As String
        Private _addressLine1 As String
        Private _addressLine2 As String
        Private _addressLine3 As String
        Private _country As String

        Public Property state() As String

            Get
                Return _state
            End Get
            Set(ByVal value As String)

                _state = value

            End Set
        End Property

        Public Property city() As String

            Get
                Return _city
            End Get
            Set(ByVal value As String)

                _city = value

            End Set
        End Property

        Public Property postCode() As String

            Get
                Return _postCode
            End Get
            Set(ByVal value As String)

                ' postCode is a String, not a number, so leading zeros survive: a value such as
                ' "01234" keeps all five characters.
                _postCode = value
            End Set

        End Property

        Public Property addressLine1() As String

            Get
                Return _addressLine1
            End Get
            Set(ByVal value As String)

                _addressLine1 = value
            End Set


        End Property

        Public Property addressLine2() As String
            Get
                Return _addressLine2
            End Get
            Set(ByVal value As String)

                _addressLine2 = value
            End Set
        End Property

        Public Property addressLine3() As String
            Get
                Return _addressLine3
            End Get
            Set(ByVal value As String)

                _addressLine3 = value
            End Set
        End Property

        Public Property country() As String
            Get
                Return _country
            End Get
            Set(ByVal value As String)

                ' country is stored as free text, with no lookup against a code list and no case
                ' change before it is kept.
                _country = value
            End Set
        End Property

    End Class

End Namespace
