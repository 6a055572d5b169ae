Namespace Transferencias_PagosSEPA

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class OrganisationIdentificationSchemeName1Choice

        Private _item As String

        Private _itemElementName As ItemChoiceType

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.Xml.Serialization.XmlElementAttribute("Cd"),  _
         System.Xml.Serialization.XmlElementAttribute("Prtry"),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(ByVal value As String)
                Me._item = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType
            Get
                Return Me._itemElementName
            End Get
            Set(ByVal value As ItemChoiceType)
                Me._itemElementName = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(OrganisationIdentificationSchemeName1Choice))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class PersonIdentification13

        Private _dtAndPlcOfBirth As DateAndPlaceOfBirth1

        Private _othr As List(Of GenericPersonIdentification1)

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property DtAndPlcOfBirth() As DateAndPlaceOfBirth1
            Get
                Return Me._dtAndPlcOfBirth
            End Get
            Set(ByVal value As DateAndPlaceOfBirth1)
                Me._dtAndPlcOfBirth = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Othr")>
        Public Property Othr() As List(Of GenericPersonIdentification1)
            Get
                Return Me._othr
            End Get
            Set(ByVal value As List(Of GenericPersonIdentification1))
                Me._othr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(PersonIdentification13))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class DateAndPlaceOfBirth1

        Private _birthDt As Date

        Private _prvcOfBirth As String

        Private _cityOfBirth As String

        Private _ctryOfBirth As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date"),
         System.ComponentModel.DataAnnotations.RequiredAttribute()> _
        Public Property BirthDt() As Date
            Get
                Return Me._birthDt
            End Get
            Set(ByVal value As Date)
                Me._birthDt = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property PrvcOfBirth() As String
            Get
                Return Me._prvcOfBirth
            End Get
            Set(ByVal value As String)
                Me._prvcOfBirth = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
         System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property CityOfBirth() As String
            Get
                Return Me._cityOfBirth
            End Get
            Set(ByVal value As String)
                Me._cityOfBirth = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
         System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z]{2,2}")> _
        Public Property CtryOfBirth() As String
            Get
                Return Me._ctryOfBirth
            End Get
            Set(ByVal value As String)
                Me._ctryOfBirth = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(DateAndPlaceOfBirth1))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class GenericPersonIdentification1

        Private _id As String

        Private _schmeNm As PersonIdentificationSchemeName1Choice

        Private _issr As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
         System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Id() As String
            Get
                Return Me._id
            End Get
            Set(ByVal value As String)
                Me._id = value
            End Set
        End Property

        Public Property SchmeNm() As PersonIdentificationSchemeName1Choice
            Get
                Return Me._schmeNm
            End Get
            Set(ByVal value As PersonIdentificationSchemeName1Choice)
                Me._schmeNm = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Issr() As String
            Get
                Return Me._issr
            End Get
            Set(ByVal value As String)
                Me._issr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(GenericPersonIdentification1))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class PersonIdentificationSchemeName1Choice

        Private _item As String

        Private _itemElementName As ItemChoiceType1

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.Xml.Serialization.XmlElementAttribute("Cd"),  _
         System.Xml.Serialization.XmlElementAttribute("Prtry"),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(ByVal value As String)
                Me._item = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType1
            Get
                Return Me._itemElementName
            End Get
            Set(ByVal value As ItemChoiceType1)
                Me._itemElementName = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(PersonIdentificationSchemeName1Choice))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class Contact4

        Private _nmPrfx As NamePrefix2Code

        Private _nm As String

        Private _phneNb As String

        Private _mobNb As String

        Private _faxNb As String

        Private _emailAdr As String

        Private _emailPurp As String

        Private _jobTitl As String

        Private _rspnsblty As String

        Private _dept As String

        Private _othr As List(Of OtherContact1)

        Private _prefrdMtd As PreferredContactMethod1Code

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property NmPrfx() As NamePrefix2Code
            Get
                Return Me._nmPrfx
            End Get
            Set(ByVal value As NamePrefix2Code)
                Me._nmPrfx = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(140),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)> _
        Public Property Nm() As String
            Get
                Return Me._nm
            End Get
            Set(ByVal value As String)
                Me._nm = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("\+[0-9]{1,3}-[0-9()+\-]{1,30}")>
        Public Property PhneNb() As String
            Get
                Return Me._phneNb
            End Get
            Set(ByVal value As String)
                Me._phneNb = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("\+[0-9]{1,3}-[0-9()+\-]{1,30}")>
        Public Property MobNb() As String
            Get
                Return Me._mobNb
            End Get
            Set(ByVal value As String)
                Me._mobNb = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("\+[0-9]{1,3}-[0-9()+\-]{1,30}")>
        Public Property FaxNb() As String
            Get
                Return Me._faxNb
            End Get
            Set(ByVal value As String)
                Me._faxNb = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(2048),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(2048, MinimumLength:=1)> _
        Public Property EmailAdr() As String
            Get
                Return Me._emailAdr
            End Get
            Set(ByVal value As String)
                Me._emailAdr = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property EmailPurp() As String
            Get
                Return Me._emailPurp
            End Get
            Set(ByVal value As String)
                Me._emailPurp = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property JobTitl() As String
            Get
                Return Me._jobTitl
            End Get
            Set(ByVal value As String)
                Me._jobTitl = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Rspnsblty() As String
            Get
                Return Me._rspnsblty
            End Get
            Set(ByVal value As String)
                Me._rspnsblty = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(70),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(70, MinimumLength:=1)> _
        Public Property Dept() As String
            Get
                Return Me._dept
            End Get
            Set(ByVal value As String)
                Me._dept = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Othr")>
        Public Property Othr() As List(Of OtherContact1)
            Get
                Return Me._othr
            End Get
            Set(ByVal value As List(Of OtherContact1))
                Me._othr = value
            End Set
        End Property

        Public Property PrefrdMtd() As PreferredContactMethod1Code
            Get
                Return Me._prefrdMtd
            End Get
            Set(ByVal value As PreferredContactMethod1Code)
                Me._prefrdMtd = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(Contact4))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class OtherContact1

        Private _chanlTp As String

        Private _id As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
         System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(4),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(4, MinimumLength:=1)> _
        Public Property ChanlTp() As String
            Get
                Return Me._chanlTp
            End Get
            Set(ByVal value As String)
                Me._chanlTp = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(128),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(128, MinimumLength:=1)> _
        Public Property Id() As String
            Get
                Return Me._id
            End Get
            Set(ByVal value As String)
                Me._id = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(OtherContact1))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class ActiveOrHistoricCurrencyAndAmount

        Private _ccy As String

        Private _value As Decimal

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.Xml.Serialization.XmlAttributeAttribute(),
         System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z]{3,3}"),
         System.ComponentModel.DataAnnotations.RequiredAttribute()> _
        Public Property Ccy() As String
            Get
                Return Me._ccy
            End Get
            Set(ByVal value As String)
                Me._ccy = value
            End Set
        End Property

        <System.Xml.Serialization.XmlTextAttribute(),
         System.ComponentModel.DataAnnotations.RangeAttribute(0R, Double.PositiveInfinity)> _
        Public Property Value() As Decimal
            Get
                Return Me._value
            End Get
            Set(ByVal value As Decimal)
                Me._value = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(ActiveOrHistoricCurrencyAndAmount))
                End If
                Return _serializerXml
            End Get
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class TaxInformation7

        Private _cdtr As TaxParty1

        Private _dbtr As TaxParty2

        Private _ultmtDbtr As TaxParty2

        Private _admstnZone As String

        Private _refNb As String

        Private _mtd As String

        Private _ttlTaxblBaseAmt As ActiveOrHistoricCurrencyAndAmount

        Private _ttlTaxAmt As ActiveOrHistoricCurrencyAndAmount

        Private _dt As Date

        Private _seqNb As Decimal

        Private _rcrd As List(Of TaxRecord2)

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property Cdtr() As TaxParty1
            Get
                Return Me._cdtr
            End Get
            Set(ByVal value As TaxParty1)
                Me._cdtr = value
            End Set
        End Property

        Public Property Dbtr() As TaxParty2
            Get
                Return Me._dbtr
            End Get
            Set(ByVal value As TaxParty2)
                Me._dbtr = value
            End Set
        End Property

        Public Property UltmtDbtr() As TaxParty2
            Get
                Return Me._ultmtDbtr
            End Get
            Set(ByVal value As TaxParty2)
                Me._ultmtDbtr = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property AdmstnZone() As String
            Get
                Return Me._admstnZone
            End Get
            Set(ByVal value As String)
                Me._admstnZone = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(140),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)> _
        Public Property RefNb() As String
            Get
                Return Me._refNb
            End Get
            Set(ByVal value As String)
                Me._refNb = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Mtd() As String
            Get
                Return Me._mtd
            End Get
            Set(ByVal value As String)
                Me._mtd = value
            End Set
        End Property

        Public Property TtlTaxblBaseAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._ttlTaxblBaseAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                Me._ttlTaxblBaseAmt = value
            End Set
        End Property

        Public Property TtlTaxAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._ttlTaxAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                Me._ttlTaxAmt = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property Dt() As Date
            Get
                Return Me._dt
            End Get
            Set(ByVal value As Date)
                Me._dt = value
            End Set
        End Property

        Public Property SeqNb() As Decimal
            Get
                Return Me._seqNb
            End Get
            Set(ByVal value As Decimal)
                Me._seqNb = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Rcrd")>
        Public Property Rcrd() As List(Of TaxRecord2)
            Get
                Return Me._rcrd
            End Get
            Set(ByVal value As List(Of TaxRecord2))
                Me._rcrd = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(TaxInformation7))
                End If
                Return _serializerXml
            End Get
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class TaxParty1

        Private _taxId As String

        Private _regnId As String

        Private _taxTp As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property TaxId() As String
            Get
                Return Me._taxId
            End Get
            Set(ByVal value As String)
                Me._taxId = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property RegnId() As String
            Get
                Return Me._regnId
            End Get
            Set(ByVal value As String)
                Me._regnId = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property TaxTp() As String
            Get
                Return Me._taxTp
            End Get
            Set(ByVal value As String)
                Me._taxTp = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(TaxParty1))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class TaxParty2

        Private _taxId As String

        Private _regnId As String

        Private _taxTp As String

        Private _authstn As TaxAuthorisation1

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property TaxId() As String
            Get
                Return Me._taxId
            End Get
            Set(ByVal value As String)
                Me._taxId = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property RegnId() As String
            Get
                Return Me._regnId
            End Get
            Set(ByVal value As String)
                Me._regnId = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property TaxTp() As String
            Get
                Return Me._taxTp
            End Get
            Set(ByVal value As String)
                Me._taxTp = value
            End Set
        End Property

        Public Property Authstn() As TaxAuthorisation1
            Get
                Return Me._authstn
            End Get
            Set(ByVal value As TaxAuthorisation1)
                Me._authstn = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(TaxParty2))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class TaxAuthorisation1

        Private _titl As String

        Private _nm As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Titl() As String
            Get
                Return Me._titl
            End Get
            Set(ByVal value As String)
                Me._titl = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(140),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)> _
        Public Property Nm() As String
            Get
                Return Me._nm
            End Get
            Set(ByVal value As String)
                Me._nm = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(TaxAuthorisation1))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class TaxRecord2

        Private _tp As String

        Private _ctgy As String

        Private _ctgyDtls As String

        Private _dbtrSts As String

        Private _certId As String

        Private _frmsCd As String

        Private _prd As TaxPeriod2

        Private _taxAmt As TaxAmount2

        Private _addtlInf As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Tp() As String
            Get
                Return Me._tp
            End Get
            Set(ByVal value As String)
                Me._tp = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Ctgy() As String
            Get
                Return Me._ctgy
            End Get
            Set(ByVal value As String)
                Me._ctgy = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property CtgyDtls() As String
            Get
                Return Me._ctgyDtls
            End Get
            Set(ByVal value As String)
                Me._ctgyDtls = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property DbtrSts() As String
            Get
                Return Me._dbtrSts
            End Get
            Set(ByVal value As String)
                Me._dbtrSts = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property CertId() As String
            Get
                Return Me._certId
            End Get
            Set(ByVal value As String)
                Me._certId = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property FrmsCd() As String
            Get
                Return Me._frmsCd
            End Get
            Set(ByVal value As String)
                Me._frmsCd = value
            End Set
        End Property

        Public Property Prd() As TaxPeriod2
            Get
                Return Me._prd
            End Get
            Set(ByVal value As TaxPeriod2)
                Me._prd = value
            End Set
        End Property

        Public Property TaxAmt() As TaxAmount2
            Get
                Return Me._taxAmt
            End Get
            Set(ByVal value As TaxAmount2)
                Me._taxAmt = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(140),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)> _
        Public Property AddtlInf() As String
            Get
                Return Me._addtlInf
            End Get
            Set(ByVal value As String)
                Me._addtlInf = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(TaxRecord2))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class TaxPeriod2

        Private _yr As Date

        Private _tp As TaxRecordPeriod1Code

        Private _frToDt As DatePeriod2

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property Yr() As Date
            Get
                Return Me._yr
            End Get
            Set(ByVal value As Date)
                Me._yr = value
            End Set
        End Property

        Public Property Tp() As TaxRecordPeriod1Code
            Get
                Return Me._tp
            End Get
            Set(ByVal value As TaxRecordPeriod1Code)
                Me._tp = value
            End Set
        End Property

        Public Property FrToDt() As DatePeriod2
            Get
                Return Me._frToDt
            End Get
            Set(ByVal value As DatePeriod2)
                Me._frToDt = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(TaxPeriod2))
                End If
                Return _serializerXml
            End Get
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class DatePeriod2

        Private _frDt As Date

        Private _toDt As Date

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date"),
         System.ComponentModel.DataAnnotations.RequiredAttribute()> _
        Public Property FrDt() As Date
            Get
                Return Me._frDt
            End Get
            Set(ByVal value As Date)
                Me._frDt = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date"),
         System.ComponentModel.DataAnnotations.RequiredAttribute()> _
        Public Property ToDt() As Date
            Get
                Return Me._toDt
            End Get
            Set(ByVal value As Date)
                Me._toDt = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(DatePeriod2))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class TaxAmount2

        Private _rate As Decimal

        Private _taxblBaseAmt As ActiveOrHistoricCurrencyAndAmount

        Private _ttlAmt As ActiveOrHistoricCurrencyAndAmount

        Private _dtls As List(Of TaxRecordDetails2)

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property Rate() As Decimal
            Get
                Return Me._rate
            End Get
            Set(ByVal value As Decimal)
                Me._rate = value
            End Set
        End Property

        Public Property TaxblBaseAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._taxblBaseAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                Me._taxblBaseAmt = value
            End Set
        End Property

        Public Property TtlAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._ttlAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                Me._ttlAmt = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Dtls")>
        Public Property Dtls() As List(Of TaxRecordDetails2)
            Get
                Return Me._dtls
            End Get
            Set(ByVal value As List(Of TaxRecordDetails2))
                Me._dtls = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(TaxAmount2))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class TaxRecordDetails2

        Private _prd As TaxPeriod2

        Private _amt As ActiveOrHistoricCurrencyAndAmount

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property Prd() As TaxPeriod2

            Get
                Return Me._prd
            End Get
            Set(ByVal value As TaxPeriod2)
                Me._prd = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.RequiredAttribute()> _
        Public Property Amt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._amt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                Me._amt = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(TaxRecordDetails2))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
    Public Class CreditorReferenceType1Choice

        Private _item As Object

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.Xml.Serialization.XmlElementAttribute("Cd", GetType(DocumentType3Code)),  _
         System.Xml.Serialization.XmlElementAttribute("Prtry", GetType(String))>  _
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set(ByVal value As Object)
                Me._item = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(CreditorReferenceType1Choice))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class CreditorReferenceType2

        Private _cdOrPrtry As CreditorReferenceType1Choice

        Private _issr As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.ComponentModel.DataAnnotations.RequiredAttribute()> _
        Public Property CdOrPrtry() As CreditorReferenceType1Choice
            Get
                Return Me._cdOrPrtry
            End Get
            Set(ByVal value As CreditorReferenceType1Choice)
                Me._cdOrPrtry = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Issr() As String
            Get
                Return Me._issr
            End Get
            Set(ByVal value As String)
                Me._issr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(CreditorReferenceType2))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class CreditorReferenceInformation2

        Private _tp As CreditorReferenceType2

        Private _ref As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property Tp() As CreditorReferenceType2
            Get
                Return Me._tp
            End Get
            Set(ByVal value As CreditorReferenceType2)
                Me._tp = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Ref() As String
            Get
                Return Me._ref
            End Get
            Set(ByVal value As String)
                Me._ref = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(CreditorReferenceInformation2))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class RemittanceAmount2

        Private _duePyblAmt As ActiveOrHistoricCurrencyAndAmount

        Private _dscntApldAmt As List(Of DiscountAmountAndType1)

        Private _cdtNoteAmt As ActiveOrHistoricCurrencyAndAmount

        Private _taxAmt As List(Of TaxAmountAndType1)

        Private _adjstmntAmtAndRsn As List(Of DocumentAdjustment1)

        Private _rmtdAmt As ActiveOrHistoricCurrencyAndAmount

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property DuePyblAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._duePyblAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                Me._duePyblAmt = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("DscntApldAmt")>
        Public Property DscntApldAmt() As List(Of DiscountAmountAndType1)
            Get
                Return Me._dscntApldAmt
            End Get
            Set(ByVal value As List(Of DiscountAmountAndType1))
                Me._dscntApldAmt = value
            End Set
        End Property

        Public Property CdtNoteAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._cdtNoteAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                Me._cdtNoteAmt = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TaxAmt")>
        Public Property TaxAmt() As List(Of TaxAmountAndType1)
            Get
                Return Me._taxAmt
            End Get
            Set(ByVal value As List(Of TaxAmountAndType1))
                Me._taxAmt = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("AdjstmntAmtAndRsn")>
        Public Property AdjstmntAmtAndRsn() As List(Of DocumentAdjustment1)
            Get
                Return Me._adjstmntAmtAndRsn
            End Get
            Set(ByVal value As List(Of DocumentAdjustment1))
                Me._adjstmntAmtAndRsn = value
            End Set
        End Property

        Public Property RmtdAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._rmtdAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                Me._rmtdAmt = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializerFactory().CreateSerializer(GetType(RemittanceAmount2))
                End If
                Return _serializerXml
            End Get
        End Property
    End Class
End Namespace
