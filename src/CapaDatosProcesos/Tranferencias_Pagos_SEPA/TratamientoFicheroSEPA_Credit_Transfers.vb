' Defines XML-serializable classes for parties, postal addresses, person and organisation
' identifications, remittance information and tax records, all mapped to the ISO 20022
' pain.001.001.03 namespace by XmlTypeAttribute. The classes nest by reference. A party or
' NameAndAddress10 holds a PostalAddress6, identification classes hold a scheme-name choice, and
' TaxRecord1 holds TaxPeriod1 and TaxAmount1; XmlSerializer turns each non-Nothing property into a
' child element. Choice classes pair a string Item with an ignored enum that picks its element
' name, and list properties become repeated sibling elements. DataAnnotations attributes,
' including a nested LineLengthAttribute for string lists, set length and format rules that apply
' only when a validator runs, not during serialization. The only shared state is a per-class
' Shared serializer cache built on first use.
Option Explicit On
Option Infer On
Imports CapaDatos
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ComponentModel.DataAnnotations

Namespace Tranferencias_Pagos_SEPA

    ''' <summary>
    ''' Serializes as a party element with up to five children: name, postal address,
    ''' identification, country of residence and contact details. Every property is a reference
    ''' type, so each one left as Nothing is simply omitted from the XML. The validation attributes
    ''' constrain only values that are actually present.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class PartyIdentification32
        Inherits Object

        Private _nm As String

        Private _pstlAdr As PostalAddress6

        Private _id As Party6Choice

        Private _ctryOfRes As String

        Private _ctctDtls As ContactDetails2

        ''' <summary>
        ''' Cache for the serializer built in Serializer. Because it is Shared, one instance serves
        ''' every PartyIdentification32. Each class in this namespace keeps its own separate field
        ''' of this kind.
        ''' </summary>
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' Accepts 1 to 140 characters when validated. A 141-character name fails both MaxLength
        ''' and StringLength, and an empty string fails all three attributes. Nothing passes because
        ''' no Required attribute is present. XmlSerializer ignores these attributes and writes
        ''' whatever is stored.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(140)>
        <StringLength(140, MinimumLength:=1)>
        Public Property Nm() As String
            Get
                Return Me._nm
            End Get
            Set
                Me._nm = value
            End Set
        End Property

        ''' <summary>
        ''' Reuses PostalAddress6, the same address type NameAndAddress10 and RemittanceLocation2
        ''' rely on, so structural changes to it show up in all of them.
        ''' </summary>
        Public Property PstlAdr() As PostalAddress6
            Get
                Return Me._pstlAdr
            End Get
            Set
                Me._pstlAdr = value
            End Set
        End Property

        ''' <summary>
        ''' Written as an Id child element containing whatever Party6Choice serializes to; Nothing
        ''' leaves the element out.
        ''' </summary>
        Public Property Id() As Party6Choice
            Get
                Return Me._id
            End Get
            Set
                Me._id = value
            End Set
        End Property

        ''' <summary>
        ''' RegularExpressionAttribute must match the whole value, so only exactly two uppercase
        ''' ASCII letters pass. "ES" is valid, while "es", "E" and "ESP" are not. Nothing is not
        ''' checked.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpression("[A-Z]{2,2}")>
        Public Property CtryOfRes() As String
            Get
                Return Me._ctryOfRes
            End Get
            Set
                Me._ctryOfRes = value
            End Set
        End Property

        Public Property CtctDtls() As ContactDetails2
            Get
                Return Me._ctctDtls
            End Get
            Set
                Me._ctctDtls = value
            End Set
        End Property

        ''' <summary>
        ''' Builds an XmlSerializer for this type on first read and returns the same instance
        ''' afterwards, avoiding repeated serializer generation. It is Private, so only code inside
        ''' this class can reach it.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                ' The first access finds the shared field empty and fills it; later accesses skip
                ' construction and go straight to the return.
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(PartyIdentification32))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Address element used by parties and by NameAndAddress10. Structured fields and the free-form
    ''' AdrLine entries may both be filled; nothing in the class forces a choice between them.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class PostalAddress6
        Inherits Object

        Private _adrTp As AddressType2Code

        Private _dept As String

        Private _subDept As String

        Private _strtNm As String

        Private _bldgNb As String

        Private _pstCd As String

        Private _twnNm As String

        Private _ctrySubDvsn As String

        Private _ctry As String

        ''' <summary>
        ''' Backing list for AdrLine. Nothing means no address lines are written, and each entry
        ''' becomes its own AdrLine element.
        ''' </summary>
        Private _adrLine As List(Of String)

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property AdrTp() As AddressType2Code
            Get
                Return Me._adrTp
            End Get
            Set
                Me._adrTp = value
            End Set
        End Property

        ''' <summary>
        ''' Dept and SubDept share the 1-to-70 rule. Leaving an unused part as Nothing keeps it
        ''' valid and out of the XML. An empty string instead fails validation, yet is still written
        ''' as an empty element if serialized unchecked.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(70)>
        <StringLength(70, MinimumLength:=1)>
        Public Property Dept() As String
            Get
                Return Me._dept
            End Get
            Set
                Me._dept = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(70)>
        <StringLength(70, MinimumLength:=1)>
        Public Property SubDept() As String
            Get
                Return Me._subDept
            End Get
            Set
                Me._subDept = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(70)>
        <StringLength(70, MinimumLength:=1)>
        Public Property StrtNm() As String
            Get
                Return Me._strtNm
            End Get
            Set
                Me._strtNm = value
            End Set
        End Property

        ''' <summary>
        ''' Building number and postal code are capped at 16 characters, far tighter than the 70
        ''' allowed for street names. A 17-character postal code fails validation.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(16)>
        <StringLength(16, MinimumLength:=1)>
        Public Property BldgNb() As String
            Get
                Return Me._bldgNb
            End Get
            Set
                Me._bldgNb = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(16)>
        <StringLength(16, MinimumLength:=1)>
        Public Property PstCd() As String
            Get
                Return Me._pstCd
            End Get
            Set
                Me._pstCd = value
            End Set
        End Property

        ''' <summary>
        ''' Town name, and the country subdivision below it, each allow 1 to 35 characters.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property TwnNm() As String
            Get
                Return Me._twnNm
            End Get
            Set
                Me._twnNm = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property CtrySubDvsn() As String
            Get
                Return Me._ctrySubDvsn
            End Get
            Set
                Me._ctrySubDvsn = value
            End Set
        End Property

        ''' <summary>
        ''' Same two-uppercase-letter rule as CtryOfRes: "FR" passes, "Fr" and "FRA" do not, and
        ''' Nothing skips the check.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpression("[A-Z]{2,2}")>
        Public Property Ctry() As String
            Get
                Return Me._ctry
            End Get
            Set
                Me._ctry = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement without a wrapper makes each list entry a sibling AdrLine element directly
        ''' under the address, with no enclosing list element. Two lines therefore yield two
        ''' consecutive AdrLine elements. LineLength(70) then checks every entry, something the
        ''' scalar length attributes cannot do for a list.
        ''' </summary>
        <XmlElement("AdrLine")>
        <LineLength(70)>
        Public Property AdrLine() As List(Of String)
            Get
                Return Me._adrLine
            End Get
            Set
                Me._adrLine = value
            End Set
        End Property

        ''' <summary>
        ''' Same build-once shared serializer pattern as in PartyIdentification32, scoped to
        ''' PostalAddress6.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(PostalAddress6))
                End If

                Return _serializerXml

            End Get
        End Property

        ''' <summary>
        ''' Checks that every non-Nothing line holds 1 to the given number of characters.
        ''' </summary>
        Private NotInheritable Class LineLengthAttribute
            Inherits ValidationAttribute

            ''' <summary>
            ''' Upper bound taken from the attribute argument; the only use in this class passes 70
            ''' for AdrLine.
            ''' </summary>
            Private ReadOnly _maximumLength As Integer

            Public Sub New(maximumLength As Integer)
                Me._maximumLength = maximumLength
            End Sub

            ''' <summary>
            ''' Called by the validation framework with the property value. Anything that is not a
            ''' List(Of String), including Nothing, is accepted outright, so this attribute imposes
            ''' no rule on properties of another type.
            ''' </summary>
            Public Overrides Function IsValid(value As Object) As Boolean
                ' TryCast returns Nothing instead of throwing when the value has another type,
                ' which feeds the early return on the next line.
                Dim lines = TryCast(value, List(Of String))
                If lines Is Nothing Then Return True
                ' Returns at the first bad entry. With a limit of 70, the list {"Calle 1", ""}
                ' fails on the empty second line, and a line of 71 characters fails for being too
                ' long.
                For Each line In lines
                    ' Nothing entries are skipped rather than rejected, and an empty list passes
                    ' because the loop body never runs.
                    If line IsNot Nothing AndAlso (line.Length < 1 OrElse line.Length > Me._maximumLength) Then Return False
                Next
                Return True
            End Function
        End Class

    End Class

    ''' <summary>
    ''' Pairs an organisation identifier with an optional scheme name and issuer. When SchmeNm is
    ''' set, it is written as a nested element carrying either a Cd or a Prtry child.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class GenericOrganisationIdentification1
        Inherits Object

        ''' <summary>
        ''' Backing field for Id, which, like Issr, accepts 1 to 35 characters when validated.
        ''' </summary>
        Private _id As String

        Private _schmeNm As OrganisationIdentificationSchemeName1Choice

        Private _issr As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property Id() As String
            Get
                Return Me._id
            End Get
            Set
                Me._id = value
            End Set
        End Property

        Public Property SchmeNm() As OrganisationIdentificationSchemeName1Choice
            Get
                Return Me._schmeNm
            End Get
            Set
                Me._schmeNm = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property Issr() As String
            Get
                Return Me._issr
            End Get
            Set
                Me._issr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(GenericOrganisationIdentification1))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds one string that the serializer writes under one of two element names, chosen by
    ''' ItemElementName. Item and ItemElementName need to be set together, because the tag always
    ''' follows the enum's current value whatever string Item holds.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class OrganisationIdentificationSchemeName1Choice
        Inherits Object

        Private _item As String

        ''' <summary>
        ''' Selector read by XmlSerializer through the XmlChoiceIdentifier on Item; it is never
        ''' written as data of its own.
        ''' </summary>
        Private _itemElementName As ItemChoiceType

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' XmlChoiceIdentifier ties the two XmlElement names to the ItemElementName member. On
        ''' writing, the enum value picks Cd or Prtry; on reading, the tag found sets
        ''' ItemElementName. ItemChoiceType therefore needs members named Cd and Prtry.
        ''' </summary>
        <XmlElementAttribute("Cd"), _
         XmlElementAttribute("Prtry"), _
         XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the selector out of the XML as its own element; its only effect on
        ''' output is the tag used for Item.
        ''' </summary>
        <XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType
            Get
                Return Me._itemElementName
            End Get
            Set
                Me._itemElementName = value
            End Set
        End Property

        ''' <summary>
        ''' Build-once shared serializer for this choice type, following the same pattern as the
        ''' other classes.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(OrganisationIdentificationSchemeName1Choice))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' A person's identification: optional birth details plus any number of other identifiers, each
    ''' written as its own Othr element.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class PersonIdentification5
        Inherits Object

        Private _dtAndPlcOfBirth As DateAndPlaceOfBirth

        Private _othr As List(Of GenericPersonIdentification1)

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property DtAndPlcOfBirth() As DateAndPlaceOfBirth
            Get
                Return Me._dtAndPlcOfBirth
            End Get
            Set
                Me._dtAndPlcOfBirth = value
            End Set
        End Property

        ''' <summary>
        ''' Each GenericPersonIdentification1 in the list becomes a separate Othr element with no
        ''' wrapper; Nothing or an empty list writes none.
        ''' </summary>
        <XmlElement("Othr")> _
        Public Property Othr() As List(Of GenericPersonIdentification1)
            Get
                Return Me._othr
            End Get
            Set
                Me._othr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(PersonIdentification5))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Birth date plus province, city and country of birth. Only the date is a value type, so it is
    ''' the one child that can never be omitted.
    ''' </summary>
    <System.Serializable(), _
      System.Diagnostics.DebuggerStepThrough(), _
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
      System.ComponentModel.DesignerCategoryAttribute("code"), _
      System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class DateAndPlaceOfBirth
        Inherits Object

        ''' <summary>
        ''' Date has no Nothing state and there is no Specified companion, so BirthDt is always
        ''' serialized; left unset, it goes out as DateTime.MinValue.
        ''' </summary>
        Private _birthDt As Date

        Private _prvcOfBirth As String

        Private _cityOfBirth As String

        Private _ctryOfBirth As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' DataType "date" makes the serializer emit only the calendar date in yyyy-MM-dd form,
        ''' dropping any time of day held in the value.
        ''' </summary>
        <XmlElementAttribute(DataType:="date")>
        Public Property BirthDt() As Date
            Get
                Return Me._birthDt
            End Get
            Set
                Me._birthDt = value
            End Set
        End Property

        ''' <summary>
        ''' Province and city of birth both accept 1 to 35 characters; Nothing passes and is
        ''' omitted.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property PrvcOfBirth() As String
            Get
                Return Me._prvcOfBirth
            End Get
            Set
                Me._prvcOfBirth = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property CityOfBirth() As String
            Get
                Return Me._cityOfBirth
            End Get
            Set
                Me._cityOfBirth = value
            End Set
        End Property

        ''' <summary>
        ''' Exactly two uppercase ASCII letters when validated, matched against the whole string;
        ''' Nothing is skipped.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpression("[A-Z]{2,2}")>
        Public Property CtryOfBirth() As String
            Get
                Return Me._ctryOfBirth
            End Get
            Set
                Me._ctryOfBirth = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(DateAndPlaceOfBirth))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Mirrors GenericOrganisationIdentification1 field for field. The difference is its scheme
    ''' name type, PersonIdentificationSchemeName1Choice, whose selector enum is ItemChoiceType1
    ''' rather than ItemChoiceType.
    ''' </summary>
    <System.Serializable(), _
      System.Diagnostics.DebuggerStepThrough(), _
      System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
      System.ComponentModel.DesignerCategoryAttribute("code"), _
      System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class GenericPersonIdentification1
        Inherits Object

        Private _id As String

        Private _schmeNm As PersonIdentificationSchemeName1Choice

        Private _issr As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property Id() As String
            Get
                Return Me._id
            End Get
            Set
                Me._id = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a nested SchmeNm element holding a Cd or Prtry child; Nothing omits it.
        ''' </summary>
        Public Property SchmeNm() As PersonIdentificationSchemeName1Choice
            Get
                Return Me._schmeNm
            End Get
            Set
                Me._schmeNm = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property Issr() As String
            Get
                Return Me._issr
            End Get
            Set
                Me._issr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(GenericPersonIdentification1))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Same Cd/Prtry choice mechanism as OrganisationIdentificationSchemeName1Choice, but keyed by
    ''' ItemChoiceType1, which likewise needs members named Cd and Prtry for the serializer to map
    ''' the tags.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class PersonIdentificationSchemeName1Choice
        Inherits Object

        Private _item As String

        Private _itemElementName As ItemChoiceType1

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <XmlElementAttribute("Cd"), _
         XmlElementAttribute("Prtry"), _
         XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' Not serialized itself; its value at write time decides which of the two tags Item
        ''' appears under, and on reading it is set from the tag found.
        ''' </summary>
        <XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType1
            Get
                Return Me._itemElementName
            End Get
            Set
                Me._itemElementName = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(PersonIdentificationSchemeName1Choice))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Carries unstructured text lines and structured remittance blocks. Both lists may be filled
    ''' at once, and each entry becomes its own repeated element.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class RemittanceInformation5
        Inherits Object

        Private _ustrd As List(Of String)

        Private _strd As List(Of StructuredRemittanceInformation7)

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' Each string is a sibling Ustrd element. LineLength(140) allows up to 140 characters per
        ''' line, twice the address-line limit, and resolves to the copy of LineLengthAttribute
        ''' nested in this class.
        ''' </summary>
        <XmlElementAttribute("Ustrd")> _
        <LineLength(140)>
        Public Property Ustrd() As List(Of String)
            Get
                Return Me._ustrd
            End Get
            Set
                Me._ustrd = value
            End Set
        End Property

        ''' <summary>
        ''' Each StructuredRemittanceInformation7 is written as its own Strd element; no validation
        ''' attribute is applied to this list or its size.
        ''' </summary>
        <XmlElementAttribute("Strd")> _
        Public Property Strd() As List(Of StructuredRemittanceInformation7)
            Get
                Return Me._strd
            End Get
            Set
                Me._strd = value
            End Set
        End Property

        ''' <summary>
        ''' Build-once shared serializer for RemittanceInformation5.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(RemittanceInformation5))
                End If

                Return _serializerXml

            End Get
        End Property

        ''' <summary>
        ''' Checks that every non-Nothing line holds 1 to the given number of characters.
        ''' </summary>
        Private NotInheritable Class LineLengthAttribute
            Inherits ValidationAttribute

            ''' <summary>
            ''' Receives 140 from the Ustrd attribute.
            ''' </summary>
            Private ReadOnly _maximumLength As Integer

            Public Sub New(maximumLength As Integer)
                Me._maximumLength = maximumLength
            End Sub

            ''' <summary>
            ''' Works the same way as the copy nested in PostalAddress6. The two are separate
            ''' private types, so a change to one does not reach the other.
            ''' </summary>
            Public Overrides Function IsValid(value As Object) As Boolean
                Dim lines = TryCast(value, List(Of String))
                If lines Is Nothing Then Return True
                For Each line In lines
                    If line IsNot Nothing AndAlso (line.Length < 1 OrElse line.Length > Me._maximumLength) Then Return False
                Next
                Return True
            End Function
        End Class

    End Class

    ''' <summary>
    ''' Describes where remittance details are delivered: an identifier, a delivery method, an
    ''' electronic address and a postal name and address. The class does not require, or limit the
    ''' count of, any of them.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class RemittanceLocation2
        Inherits Object

        Private _rmtId As String

        Private _rmtLctnMtd As RemittanceLocationMethod2Code

        Private _rmtLctnElctrncAdr As String

        Private _rmtLctnPstlAdr As NameAndAddress10

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' Remittance identifier of 1 to 35 characters; an empty string fails validation.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property RmtId() As String
            Get
                Return Me._rmtId
            End Get
            Set
                Me._rmtId = value
            End Set
        End Property

        Public Property RmtLctnMtd() As RemittanceLocationMethod2Code
            Get
                Return Me._rmtLctnMtd
            End Get
            Set
                Me._rmtLctnMtd = value
            End Set
        End Property

        ''' <summary>
        ''' The electronic address allows up to 2048 characters, the widest length limit among these
        ''' classes; the minimum of 1 still rejects an empty string.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(2048)>
        <StringLength(2048, MinimumLength:=1)>
        Public Property RmtLctnElctrncAdr() As String
            Get
                Return Me._rmtLctnElctrncAdr
            End Get
            Set
                Me._rmtLctnElctrncAdr = value
            End Set
        End Property

        ''' <summary>
        ''' Reuses NameAndAddress10 for a postal destination; Nothing omits the element.
        ''' </summary>
        Public Property RmtLctnPstlAdr() As NameAndAddress10
            Get
                Return Me._rmtLctnPstlAdr
            End Get
            Set
                Me._rmtLctnPstlAdr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(RemittanceLocation2))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Bundles a name of 1 to 140 characters with a PostalAddress6. Unlike PartyIdentification32,
    ''' it carries no identification, residence country or contact details.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class NameAndAddress10
        Inherits Object

        Private _nm As String

        ''' <summary>
        ''' Backing field for Adr; the same address type is used wherever a postal address appears
        ''' in this namespace.
        ''' </summary>
        Private _adr As PostalAddress6

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <MinLength(1)>
        <MaxLength(140)>
        <StringLength(140, MinimumLength:=1)>
        Public Property Nm() As String
            Get
                Return Me._nm
            End Get
            Set
                Me._nm = value
            End Set
        End Property

        Public Property Adr() As PostalAddress6
            Get
                Return Me._adr
            End Get
            Set
                Me._adr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(NameAndAddress10))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Identifies a tax period by year, a period code and an explicit from-to range. The year is a
    ''' value type and is always written.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class TaxPeriod1
        Inherits Object

        Private _yr As Date

        Private _tp As TaxRecordPeriod1Code

        Private _frToDt As DatePeriodDetails

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' Although it names a year, Yr is a full Date serialized with DataType "date", so month
        ''' and day are written too. An unset value goes out as DateTime.MinValue.
        ''' </summary>
        <XmlElementAttribute(DataType:="date")> _
        Public Property Yr() As Date
            Get
                Return Me._yr
            End Get
            Set
                Me._yr = value
            End Set
        End Property

        Public Property Tp() As TaxRecordPeriod1Code
            Get
                Return Me._tp
            End Get
            Set
                Me._tp = value
            End Set
        End Property

        ''' <summary>
        ''' Nested DatePeriodDetails supplying the range bounds; Nothing omits the FrToDt element.
        ''' </summary>
        Public Property FrToDt() As DatePeriodDetails
            Get
                Return Me._frToDt
            End Get
            Set
                Me._frToDt = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(TaxPeriod1))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Two date-only bounds of a period. Nothing here checks that FrDt comes before ToDt, and both
    ''' are always written since Date cannot be Nothing.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class DatePeriodDetails
        Inherits Object

        Private _frDt As Date

        Private _toDt As Date

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' FrDt and ToDt both use DataType "date", so each is written as yyyy-MM-dd with any time
        ''' of day dropped.
        ''' </summary>
        <XmlElementAttribute(DataType:="date")> _
        Public Property FrDt() As Date
            Get
                Return Me._frDt
            End Get
            Set
                Me._frDt = value
            End Set
        End Property

        <XmlElementAttribute(DataType:="date")> _
        Public Property ToDt() As Date
            Get
                Return Me._toDt
            End Get
            Set
                Me._toDt = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(DatePeriodDetails))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Tax figures for one record: a rate, a taxable base amount, a total amount and any number of
    ''' detail entries.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class TaxAmount1
        Inherits Object

        ''' <summary>
        ''' Rate is a Decimal with no Specified companion, so it is always written, as 0 when never
        ''' set. XmlSerializer formats it invariantly, with a dot as the decimal separator.
        ''' </summary>
        Private _rate As Decimal

        Private _taxblBaseAmt As ActiveOrHistoricCurrencyAndAmount

        Private _ttlAmt As ActiveOrHistoricCurrencyAndAmount

        Private _dtls As List(Of TaxRecordDetails1)

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Public Property Rate() As Decimal
            Get
                Return Me._rate
            End Get
            Set
                Me._rate = value
            End Set
        End Property

        ''' <summary>
        ''' TaxblBaseAmt and TtlAmt share the same amount type; each is omitted when Nothing,
        ''' independently of the other.
        ''' </summary>
        Public Property TaxblBaseAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._taxblBaseAmt
            End Get
            Set
                Me._taxblBaseAmt = value
            End Set
        End Property

        Public Property TtlAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._ttlAmt
            End Get
            Set
                Me._ttlAmt = value
            End Set
        End Property

        ''' <summary>
        ''' Each TaxRecordDetails1 becomes a sibling Dtls element. Nothing in this class ties the
        ''' details to TtlAmt or checks any total.
        ''' </summary>
        <XmlElement("Dtls")> _
        Public Property Dtls() As List(Of TaxRecordDetails1)
            Get
                Return Me._dtls
            End Get
            Set
                Me._dtls = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(TaxAmount1))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Attributes sit one per line instead of with line continuations, with the same effect as the
    ''' other classes' attribute blocks. The record holds six short text codes, a period, an amount
    ''' and a free-text note.
    ''' </summary>
    <Serializable()>
    <System.Diagnostics.DebuggerStepThrough()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")>
    <System.ComponentModel.DesignerCategoryAttribute("code")>
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")>
    Public Class TaxRecord1
        Inherits Object

        Private _tp As String

        Private _ctgy As String

        Private _ctgyDtls As String

        Private _dbtrSts As String

        Private _certId As String

        Private _frmsCd As String

        Private _prd As TaxPeriod1

        Private _taxAmt As TaxAmount1

        Private _addtlInf As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' Tp, Ctgy, CtgyDtls, DbtrSts, CertId and FrmsCd each accept 1 to 35 characters. An empty
        ''' string fails; Nothing is skipped by validation and omitted from the XML.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(35)>
        <System.ComponentModel.DataAnnotations.StringLength(35, MinimumLength:=1)>
        Public Property Tp() As String
            Get
                Return Me._tp
            End Get
            Set
                Me._tp = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <System.ComponentModel.DataAnnotations.StringLength(35, MinimumLength:=1)>
        Public Property Ctgy() As String
            Get
                Return Me._ctgy
            End Get
            Set
                Me._ctgy = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <System.ComponentModel.DataAnnotations.StringLength(35, MinimumLength:=1)>
        Public Property CtgyDtls() As String
            Get
                Return Me._ctgyDtls
            End Get
            Set
                Me._ctgyDtls = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <System.ComponentModel.DataAnnotations.StringLength(35, MinimumLength:=1)>
        Public Property DbtrSts() As String
            Get
                Return Me._dbtrSts
            End Get
            Set
                Me._dbtrSts = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <System.ComponentModel.DataAnnotations.StringLength(35, MinimumLength:=1)>
        Public Property CertId() As String
            Get
                Return Me._certId
            End Get
            Set
                Me._certId = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <System.ComponentModel.DataAnnotations.StringLength(35, MinimumLength:=1)>
        Public Property FrmsCd() As String
            Get
                Return Me._frmsCd
            End Get
            Set
                Me._frmsCd = value
            End Set
        End Property

        ''' <summary>
        ''' Nested TaxPeriod1. Because its Yr is a value type, assigning even an otherwise empty
        ''' TaxPeriod1 still emits a Yr element.
        ''' </summary>
        Public Property Prd() As TaxPeriod1
            Get
                Return Me._prd
            End Get
            Set
                Me._prd = value
            End Set
        End Property

        ''' <summary>
        ''' Nested TaxAmount1. An assigned but otherwise empty TaxAmount1 still emits Rate, since a
        ''' Decimal cannot be omitted.
        ''' </summary>
        Public Property TaxAmt() As TaxAmount1
            Get
                Return Me._taxAmt
            End Get
            Set
                Me._taxAmt = value
            End Set
        End Property

        ''' <summary>
        ''' Free-text note of 1 to 140 characters, four times the 35-character limit of the codes
        ''' above.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(140)>
        <System.ComponentModel.DataAnnotations.StringLength(140, MinimumLength:=1)>
        Public Property AddtlInf() As String
            Get
                Return Me._addtlInf
            End Get
            Set
                Me._addtlInf = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(TaxRecord1))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Title and name of an authorising party. The fully qualified DataAnnotations names here
    ''' resolve to the same attributes as the short forms used elsewhere.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class TaxAuthorisation1
        Inherits Object

        Private _titl As String

        Private _nm As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' Title of 1 to 35 characters; Nm below allows 1 to 140.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1)> _
        <System.ComponentModel.DataAnnotations.MaxLengthAttribute(35)> _
        <System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Titl() As String
            Get
                Return Me._titl
            End Get
            Set
                Me._titl = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1)> _
        <System.ComponentModel.DataAnnotations.MaxLengthAttribute(140)> _
        <System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)> _
        Public Property Nm() As String
            Get
                Return Me._nm
            End Get
            Set
                Me._nm = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(TaxAuthorisation1))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Same three 1-to-35-character identifiers as TaxParty1, plus an optional Authstn block. The
    ''' two classes are independent and share no base type.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class TaxParty2
        Inherits Object

        Private _taxId As String

        Private _regnId As String

        Private _taxTp As String

        Private _authstn As TaxAuthorisation1

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property TaxId() As String
            Get
                Return Me._taxId
            End Get
            Set
                Me._taxId = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property RegnId() As String
            Get
                Return Me._regnId
            End Get
            Set
                Me._regnId = value
            End Set
        End Property

        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property TaxTp() As String
            Get
                Return Me._taxTp
            End Get
            Set
                Me._taxTp = value
            End Set
        End Property

        ''' <summary>
        ''' Nested TaxAuthorisation1; Nothing omits the Authstn element.
        ''' </summary>
        Public Property Authstn() As TaxAuthorisation1
            Get
                Return Me._authstn
            End Get
            Set
                Me._authstn = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(TaxParty2))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class

    ''' <summary>
    ''' Three optional text identifiers of 1 to 35 characters each, with no authorisation block.
    ''' </summary>
    <System.Serializable(), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class TaxParty1
        Inherits Object

        Private _taxId As String

        Private _regnId As String

        Private _taxTp As String

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1)> _
        <System.ComponentModel.DataAnnotations.MaxLengthAttribute(35)> _
        <System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property TaxId() As String
            Get
                Return Me._taxId
            End Get
            Set
                Me._taxId = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1)> _
        <System.ComponentModel.DataAnnotations.MaxLengthAttribute(35)> _
        <System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property RegnId() As String
            Get
                Return Me._regnId
            End Get
            Set
                Me._regnId = value
            End Set
        End Property

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1)> _
        <System.ComponentModel.DataAnnotations.MaxLengthAttribute(35)> _
        <System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property TaxTp() As String
            Get
                Return Me._taxTp
            End Get
            Set
                Me._taxTp = value
            End Set
        End Property

        ''' <summary>
        ''' Build-once shared serializer for TaxParty1, following the same pattern as every class
        ''' above.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As System.Xml.Serialization.XmlSerializer
            Get
                If (_serializerXml Is Nothing) Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(TaxParty1))
                End If

                Return _serializerXml

            End Get
        End Property

    End Class
End Namespace
