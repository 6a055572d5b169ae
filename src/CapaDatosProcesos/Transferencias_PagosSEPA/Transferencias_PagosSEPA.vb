' Models part of an ISO 20022 pain.001.001.09 credit transfer message as classes that
' XmlSerializer maps to and from XML in that schema's namespace. CreditTransferTransaction34 is
' the hub: it holds one transaction's identification, amount, agents, parties, accounts and
' remittance data, and these nest down through the other classes to account and institution
' identifiers. Choice classes keep at most one of several alternative elements in a single Item.
' The element is picked by the value's runtime type or, where every alternative is a string, by a
' companion ItemElementName. Length, pattern and required rules are DataAnnotations attributes
' that only a validator checks; XmlSerializer writes whatever values the properties hold. Each
' class lazily builds and keeps its own serializer in a shared field.
Imports System.Xml.Serialization

Namespace Transferencias_PagosSEPA

    ''' <summary>
    ''' Holds the delivery method of a cheque as one element, either a coded value or a proprietary
    ''' string. The XmlType namespace places the type in the pain.001.001.09 namespace, so its child
    ''' elements are qualified with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class ChequeDeliveryMethod1Choice

        ''' <summary>
        ''' Holds either a ChequeDelivery1Code value or a String. The runtime type of whatever is
        ''' stored here is the only thing that tells the serializer which element to write.
        ''' </summary>
        Private _item As Object

        ''' <summary>
        ''' Shared by all instances of this class and filled on the first read of Serializer. Each
        ''' class in this namespace declares its own field like this, so a serializer is never
        ''' shared between two types.
        ''' </summary>
        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' On writing, a ChequeDelivery1Code value becomes a Cd element and a String becomes Prtry;
        ''' on reading, Cd yields the enum and Prtry a string. Any other type fails at serialization
        ''' because no element is mapped to it, and Nothing writes neither element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd", GetType(ChequeDelivery1Code)),
     System.Xml.Serialization.XmlElementAttribute("Prtry", GetType(String))>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set(value As Object)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the cached serializer, building it on the first call. The second constructor
        ''' argument sets the default namespace to the same URN as the XmlType attribute, so a
        ''' standalone root element and its children agree on namespace.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                ' The null test is the only thing that decides whether a new XmlSerializer is
                ' built. Building one is costly, so after the first call it is skipped and the
                ' stored instance is returned.
                If ChequeDeliveryMethod1Choice._serializerXml Is Nothing Then
                    ChequeDeliveryMethod1Choice._serializerXml = New XmlSerializer(GetType(ChequeDeliveryMethod1Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return ChequeDeliveryMethod1Choice._serializerXml
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Cheque instruction reached through CreditTransferTransaction34.ChqInstr. Its reference-typed
    ''' members are optional and may stay Nothing, but its value-typed members (type, priority,
    ''' maturity date) always hold some value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class Cheque11

        ''' <summary>
        ''' An enum field, so when never set it holds the enum's zero value rather than being
        ''' absent.
        ''' </summary>
        Private _chqTp As ChequeType2Code

        Private _chqNb As String

        Private _chqFr As NameAndAddress16

        Private _dlvryMtd As ChequeDeliveryMethod1Choice

        Private _dlvrTo As NameAndAddress16

        Private _instrPrty As Priority2Code

        ''' <summary>
        ''' Date is a value type, so an unset maturity date holds Date.MinValue, not Nothing.
        ''' </summary>
        Private _chqMtrtyDt As Date

        Private _frmsCd As String

        ''' <summary>
        ''' Starts as Nothing, like the other list fields here, so a caller must assign a list
        ''' before adding memo lines.
        ''' </summary>
        Private _memoFld As List(Of String)

        Private _rgnlClrZone As String

        Private _prtLctn As String

        Private _sgntr As List(Of String)

        Private Shared _serializerXml As XmlSerializer

        Public Property ChqTp() As ChequeType2Code
            Get
                Return Me._chqTp
            End Get
            Set(value As ChequeType2Code)
                Me._chqTp = value
            End Set
        End Property

        ''' <summary>
        ''' The three attributes state the same 1 to 35 character bound. A null value passes all
        ''' three, but an empty string fails the minimum, so an absent cheque number should be left
        ''' Nothing rather than set to "".
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property ChqNb() As String
            Get
                Return Me._chqNb
            End Get
            Set(value As String)
                Me._chqNb = value
            End Set
        End Property

        ''' <summary>
        ''' Drawer's name and address. It is optional and uses the same type as DlvrTo.
        ''' </summary>
        Public Property ChqFr() As NameAndAddress16
            Get
                Return Me._chqFr
            End Get
            Set(value As NameAndAddress16)
                Me._chqFr = value
            End Set
        End Property

        ''' <summary>
        ''' When set, the Item inside this choice decides whether Cd or Prtry appears under the
        ''' DlvryMtd element.
        ''' </summary>
        Public Property DlvryMtd() As ChequeDeliveryMethod1Choice
            Get
                Return Me._dlvryMtd
            End Get
            Set(value As ChequeDeliveryMethod1Choice)
                Me._dlvryMtd = value
            End Set
        End Property

        Public Property DlvrTo() As NameAndAddress16
            Get
                Return Me._dlvrTo
            End Get
            Set(value As NameAndAddress16)
                Me._dlvrTo = value
            End Set
        End Property

        ''' <summary>
        ''' Uses the same Priority2Code type as PaymentTypeInformation26.InstrPrty. The two are
        ''' independent fields, and nothing here copies one into the other.
        ''' </summary>
        Public Property InstrPrty() As Priority2Code
            Get
                Return Me._instrPrty
            End Get
            Set(value As Priority2Code)
                Me._instrPrty = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "date" makes the serializer write only the calendar part in xs:date form
        ''' (year-month-day) and drop any time of day. A value read back has midnight as its time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property ChqMtrtyDt() As Date
            Get
                Return Me._chqMtrtyDt
            End Get
            Set(value As Date)
                Me._chqMtrtyDt = value
            End Set
        End Property

        ''' <summary>
        ''' The same 1 to 35 character rule as ChqNb: null passes and "" fails.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property FrmsCd() As String
            Get
                Return Me._frmsCd
            End Get
            Set(value As String)
                Me._frmsCd = value
            End Set
        End Property

        ''' <summary>
        ''' Each list entry is written as its own MemoFld element directly inside the cheque
        ''' element, with no wrapping element, in list order. A null list writes none, and several
        ''' MemoFld elements read back are gathered into this one list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("MemoFld")>
        Public Property MemoFld() As List(Of String)
            Get
                Return Me._memoFld
            End Get
            Set(value As List(Of String))
                Me._memoFld = value
            End Set
        End Property

        ''' <summary>
        ''' Optional regional clearing zone, 1 to 35 characters when present.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property RgnlClrZone() As String
            Get
                Return Me._rgnlClrZone
            End Get
            Set(value As String)
                Me._rgnlClrZone = value
            End Set
        End Property

        ''' <summary>
        ''' Optional print location, with the same 1 to 35 character bound.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property PrtLctn() As String
            Get
                Return Me._prtLctn
            End Get
            Set(value As String)
                Me._prtLctn = value
            End Set
        End Property


        ''' <summary>
        ''' Repeats like MemoFld: one Sgntr element per string, with no wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Sgntr")>
        Public Property Sgntr() As List(Of String)
            Get
                Return Me._sgntr
            End Get
            Set(value As List(Of String))
                Me._sgntr = value
            End Set
        End Property

        ''' <summary>
        ''' Used on its own, this serializer writes Cheque11 as a root element named after the
        ''' class, since no XmlRoot is declared. Inside a transaction the element is named ChqInstr
        ''' instead.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If Cheque11._serializerXml Is Nothing Then
                    Cheque11._serializerXml = New XmlSerializer(GetType(Cheque11), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return Cheque11._serializerXml
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Exchange rate details attached to a transaction through
    ''' CreditTransferTransaction34.XchgRateInf.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class ExchangeRate1

        ''' <summary>
        ''' Currency code that the rate is quoted per unit of, checked by the pattern on UnitCcy.
        ''' </summary>
        Private _unitCcy As String

        Private _xchgRate As Decimal

        Private _rateTp As ExchangeRateType1Code

        Private _ctrctId As String

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' DataAnnotations requires the pattern to match the whole value: "EUR" passes, while "eur"
        ''' and "EURO" fail. The attribute skips null and empty values, so the currency stays
        ''' optional.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z]{3,3}")>
        Public Property UnitCcy() As String
            Get
                Return Me._unitCcy
            End Get
            Set(value As String)
                Me._unitCcy = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal is a value type, so an unset rate reads as 0 rather than as absent. The
        ''' serializer writes it in invariant form with a dot separator, for example 1.0825.
        ''' </summary>
        Public Property XchgRate() As Decimal
            Get
                Return Me._xchgRate
            End Get
            Set(value As Decimal)
                Me._xchgRate = value
            End Set
        End Property

        ''' <summary>
        ''' Enum field; unset, it holds the enum's zero value.
        ''' </summary>
        Public Property RateTp() As ExchangeRateType1Code
            Get
                Return Me._rateTp
            End Get
            Set(value As ExchangeRateType1Code)
                Me._rateTp = value
            End Set
        End Property

        ''' <summary>
        ''' Optional contract reference of 1 to 35 characters; null passes the checks, but "" fails.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
            System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
            System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property CtrctId() As String
            Get
                Return Me._ctrctId
            End Get
            Set(value As String)
                Me._ctrctId = value
            End Set
        End Property


        ''' <summary>
        ''' Builds this class's serializer once, on first use, with the schema URN as default
        ''' namespace.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If ExchangeRate1._serializerXml Is Nothing Then
                    ExchangeRate1._serializerXml = New XmlSerializer(GetType(ExchangeRate1), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return ExchangeRate1._serializerXml
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Supplies the EqvtAmt alternative of AmountType4Choice: an amount together with the currency
    ''' in which the transfer is to be made.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class EquivalentAmount2

        Private _amt As ActiveOrHistoricCurrencyAndAmount

        Private _ccyOfTrf As String

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Required on an object-typed property rejects only Nothing. The amount's own rules are
        ''' not checked unless that object is validated as well.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute()>
        Public Property Amt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._amt
            End Get
            Set(value As ActiveOrHistoricCurrencyAndAmount)
                Me._amt = value
            End Set
        End Property


        ''' <summary>
        ''' Required rejects null, empty and whitespace-only strings, which the pattern alone would
        ''' let through. Together they force exactly three uppercase letters, for example USD.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
     System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z]{3,3}")>
        Public Property CcyOfTrf() As String
            Get
                Return Me._ccyOfTrf
            End Get
            Set(value As String)
                Me._ccyOfTrf = value
            End Set
        End Property

        ''' <summary>
        ''' A standalone root written by this serializer is named EquivalentAmount2, with Amt and
        ''' CcyOfTrf as children.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If EquivalentAmount2._serializerXml Is Nothing Then
                    EquivalentAmount2._serializerXml = New XmlSerializer(GetType(EquivalentAmount2), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return EquivalentAmount2._serializerXml
            End Get
        End Property


    End Class
    ''' <summary>
    ''' The amount of a transaction, given either as an instructed amount or as an equivalent amount
    ''' in another currency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class AmountType4Choice

        ''' <summary>
        ''' Holds an EquivalentAmount2 or an ActiveOrHistoricCurrencyAndAmount, and nothing else.
        ''' </summary>
        Private _item As Object

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' An EquivalentAmount2 value is written as EqvtAmt and an
        ''' ActiveOrHistoricCurrencyAndAmount as InstdAmt. The two alternatives differ in type, so
        ''' no element-name selector is needed, unlike the string choices further down.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("EqvtAmt", GetType(EquivalentAmount2)),
     System.Xml.Serialization.XmlElementAttribute("InstdAmt", GetType(ActiveOrHistoricCurrencyAndAmount))>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set(value As Object)
                Me._item = value
            End Set
        End Property


        ''' <summary>
        ''' The serializer is built for this class on first access and reused afterwards.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If AmountType4Choice._serializerXml Is Nothing Then
                    AmountType4Choice._serializerXml = New XmlSerializer(GetType(AmountType4Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return AmountType4Choice._serializerXml
            End Get
        End Property

    End Class
    ''' <summary>
    ''' The identifiers of a single payment: instruction, end-to-end and UETR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class PaymentIdentification6

        ''' <summary>
        ''' Optional instruction id; a value of 1 to 35 characters when present.
        ''' </summary>
        Private _instrId As String

        Private _endToEndId As String

        Private _uETR As String

        Private Shared _serializerXml As XmlSerializer

        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
            System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
            System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property InstrId() As String
            Get
                Return Me._instrId
            End Get
            Set(value As String)
                Me._instrId = value
            End Set
        End Property

        ''' <summary>
        ''' The only required member of this class. A blank string fails Required before the length
        ''' bound is considered.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
     System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
  System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property EndToEndId() As String
            Get
                Return Me._endToEndId
            End Get
            Set(value As String)
                Me._endToEndId = value
            End Set
        End Property

        ''' <summary>
        ''' Accepts a lowercase version-4 UUID with groups of 8-4-4-4-12 hex digits, the third group
        ''' starting with 4 and the fourth with 8, 9, a or b. For example,
        ''' "123e4567-e89b-42d3-a456-426614174000" passes. The same value in uppercase fails,
        ''' because only a-f is allowed. Null or empty skips the check.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[a-f0-9]{8}-[a-f0-9]{4}-4[a-f0-9]{3}-[89ab][a-f0-9]{3}-[a-f0-9]{12}")>
        Public Property UETR() As String
            Get
                Return Me._uETR
            End Get
            Set(value As String)
                Me._uETR = value
            End Set
        End Property


        ''' <summary>
        ''' This serializer writes PaymentIdentification6 as a root of its own; inside a transaction
        ''' the element is named PmtId.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If PaymentIdentification6._serializerXml Is Nothing Then
                    PaymentIdentification6._serializerXml = New XmlSerializer(GetType(PaymentIdentification6), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return PaymentIdentification6._serializerXml
            End Get
        End Property

    End Class
    ''' <summary>
    ''' One credit transfer inside a payment. Its identification and amount are required; the other
    ''' members describe the routing from ultimate debtor through up to three intermediary agents
    ''' and the creditor agent to the creditor and ultimate creditor, plus purpose, regulatory, tax
    ''' and remittance data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class CreditTransferTransaction34

        ''' <summary>
        ''' Identification of this transaction. It is required and has its own Required EndToEndId
        ''' inside.
        ''' </summary>
        Private _pmtId As PaymentIdentification6

        Private _pmtTpInf As PaymentTypeInformation26

        ''' <summary>
        ''' A choice object whose Item holds either the instructed or the equivalent amount.
        ''' </summary>
        Private _amt As AmountType4Choice

        Private _xchgRateInf As ExchangeRate1

        ''' <summary>
        ''' Enum field, so a charge bearer value is always present even if never assigned.
        ''' </summary>
        Private _chrgBr As ChargeBearerType1Code

        Private _chqInstr As Cheque11

        Private _ultmtDbtr As PartyIdentification135

        ''' <summary>
        ''' Intermediary agents are numbered 1 to 3, each paired with its own account field. Nothing
        ''' in this class ties a filled account to a filled agent, so callers keep the pairs
        ''' consistent.
        ''' </summary>
        Private _intrmyAgt1 As BranchAndFinancialInstitutionIdentification6

        Private _intrmyAgt1Acct As CashAccount38

        Private _intrmyAgt2 As BranchAndFinancialInstitutionIdentification6

        Private _intrmyAgt2Acct As CashAccount38

        Private _intrmyAgt3 As BranchAndFinancialInstitutionIdentification6

        Private _intrmyAgt3Acct As CashAccount38

        Private _cdtrAgt As BranchAndFinancialInstitutionIdentification6

        Private _cdtrAgtAcct As CashAccount38

        Private _cdtr As PartyIdentification135

        Private _cdtrAcct As CashAccount38

        Private _ultmtCdtr As PartyIdentification135

        ''' <summary>
        ''' Lists start as Nothing, and the XML carries no elements for them until a caller assigns
        ''' a list.
        ''' </summary>
        Private _instrForCdtrAgt As List(Of InstructionForCreditorAgent1)

        Private _instrForDbtrAgt As String

        Private _purp As Purpose2Choice

        Private _rgltryRptg As List(Of RegulatoryReporting3)

        Private _tax As TaxInformation8

        Private _rltdRmtInf As List(Of RemittanceLocation7)

        Private _rmtInf As RemittanceInformation16

        Private _splmtryData As List(Of SupplementaryData1)

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Validator.TryValidateObject does not descend into child objects. This attribute only
        ''' checks that PmtId is not Nothing, and the nested EndToEndId rule needs a separate
        ''' validation call on the PaymentIdentification6.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute()>
        Public Property PmtId() As PaymentIdentification6
            Get
                Return Me._pmtId
            End Get
            Set(value As PaymentIdentification6)
                Me._pmtId = value
            End Set
        End Property

        ''' <summary>
        ''' Optional payment type information: priority, service levels, local instrument and
        ''' category purpose.
        ''' </summary>
        Public Property PmtTpInf() As PaymentTypeInformation26
            Get
                Return Me._pmtTpInf
            End Get
            Set(value As PaymentTypeInformation26)
                Me._pmtTpInf = value
            End Set
        End Property

        ''' <summary>
        ''' Required only checks that the choice object exists. An AmountType4Choice whose Item is
        ''' Nothing still passes and writes an empty Amt element.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute()>
        Public Property Amt() As AmountType4Choice
            Get
                Return Me._amt
            End Get
            Set(value As AmountType4Choice)
                Me._amt = value
            End Set
        End Property

        ''' <summary>
        ''' Optional. When given, its Decimal rate and enum type are always written with some value,
        ''' as described in ExchangeRate1.
        ''' </summary>
        Public Property XchgRateInf() As ExchangeRate1
            Get
                Return Me._xchgRateInf
            End Get
            Set(value As ExchangeRate1)
                Me._xchgRateInf = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer writes value-typed members unless a matching Specified member says
        ''' otherwise, and none is declared in this class, so ChrgBr appears in the output even when
        ''' never set.
        ''' </summary>
        Public Property ChrgBr() As ChargeBearerType1Code
            Get
                Return Me._chrgBr
            End Get
            Set(value As ChargeBearerType1Code)
                Me._chrgBr = value
            End Set
        End Property

        ''' <summary>
        ''' Optional cheque instruction, relevant when the transfer is paid by cheque rather than to
        ''' an account.
        ''' </summary>
        Public Property ChqInstr() As Cheque11
            Get
                Return Me._chqInstr
            End Get
            Set(value As Cheque11)
                Me._chqInstr = value
            End Set
        End Property

        ''' <summary>
        ''' Optional party on whose behalf the debtor pays.
        ''' </summary>
        Public Property UltmtDbtr() As PartyIdentification135
            Get
                Return Me._ultmtDbtr
            End Get
            Set(value As PartyIdentification135)
                Me._ultmtDbtr = value
            End Set
        End Property

        ''' <summary>
        ''' First intermediary agent in the chain. Agents 2 and 3 follow the same pattern with their
        ''' own account fields.
        ''' </summary>
        Public Property IntrmyAgt1() As BranchAndFinancialInstitutionIdentification6
            Get
                Return Me._intrmyAgt1
            End Get
            Set(value As BranchAndFinancialInstitutionIdentification6)
                Me._intrmyAgt1 = value
            End Set
        End Property

        ''' <summary>
        ''' Account held at intermediary agent 1, if one is given.
        ''' </summary>
        Public Property IntrmyAgt1Acct() As CashAccount38
            Get
                Return Me._intrmyAgt1Acct
            End Get
            Set(value As CashAccount38)
                Me._intrmyAgt1Acct = value
            End Set
        End Property

        ''' <summary>
        ''' Second intermediary agent; optional and independent of the first.
        ''' </summary>
        Public Property IntrmyAgt2() As BranchAndFinancialInstitutionIdentification6
            Get
                Return Me._intrmyAgt2
            End Get
            Set(value As BranchAndFinancialInstitutionIdentification6)
                Me._intrmyAgt2 = value
            End Set
        End Property

        ''' <summary>
        ''' Account at intermediary agent 2, if any.
        ''' </summary>
        Public Property IntrmyAgt2Acct() As CashAccount38
            Get
                Return Me._intrmyAgt2Acct
            End Get
            Set(value As CashAccount38)
                Me._intrmyAgt2Acct = value
            End Set
        End Property

        ''' <summary>
        ''' Third and last intermediary slot. This class has no field for a fourth agent.
        ''' </summary>
        Public Property IntrmyAgt3() As BranchAndFinancialInstitutionIdentification6
            Get
                Return Me._intrmyAgt3
            End Get
            Set(value As BranchAndFinancialInstitutionIdentification6)
                Me._intrmyAgt3 = value
            End Set
        End Property

        ''' <summary>
        ''' Account at intermediary agent 3, if any.
        ''' </summary>
        Public Property IntrmyAgt3Acct() As CashAccount38
            Get
                Return Me._intrmyAgt3Acct
            End Get
            Set(value As CashAccount38)
                Me._intrmyAgt3Acct = value
            End Set
        End Property

        ''' <summary>
        ''' Creditor's agent. It has the same type as the intermediary agents, so the same required
        ''' FinInstnId rule applies to it.
        ''' </summary>
        Public Property CdtrAgt() As BranchAndFinancialInstitutionIdentification6
            Get
                Return Me._cdtrAgt
            End Get
            Set(value As BranchAndFinancialInstitutionIdentification6)
                Me._cdtrAgt = value
            End Set
        End Property

        ''' <summary>
        ''' Account of the creditor agent itself, separate from the creditor's own account in
        ''' CdtrAcct.
        ''' </summary>
        Public Property CdtrAgtAcct() As CashAccount38
            Get
                Return Me._cdtrAgtAcct
            End Get
            Set(value As CashAccount38)
                Me._cdtrAgtAcct = value
            End Set
        End Property

        ''' <summary>
        ''' Optional in this class; nothing here enforces a creditor.
        ''' </summary>
        Public Property Cdtr() As PartyIdentification135
            Get
                Return Me._cdtr
            End Get
            Set(value As PartyIdentification135)
                Me._cdtr = value
            End Set
        End Property

        ''' <summary>
        ''' Creditor account. When set, its own Id is required and holds either an IBAN or another
        ''' identifier.
        ''' </summary>
        Public Property CdtrAcct() As CashAccount38
            Get
                Return Me._cdtrAcct
            End Get
            Set(value As CashAccount38)
                Me._cdtrAcct = value
            End Set
        End Property

        ''' <summary>
        ''' Optional party that finally receives the funds, if it differs from Cdtr.
        ''' </summary>
        Public Property UltmtCdtr() As PartyIdentification135
            Get
                Return Me._ultmtCdtr
            End Get
            Set(value As PartyIdentification135)
                Me._ultmtCdtr = value
            End Set
        End Property

        ''' <summary>
        ''' One InstrForCdtrAgt element per list entry, written in list order and side by side under
        ''' the transaction element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("InstrForCdtrAgt")>
        Public Property InstrForCdtrAgt() As List(Of InstructionForCreditorAgent1)
            Get
                Return Me._instrForCdtrAgt
            End Get
            Set(value As List(Of InstructionForCreditorAgent1))
                Me._instrForCdtrAgt = value
            End Set
        End Property

        ''' <summary>
        ''' Free text for the debtor agent, 1 to 140 characters. This is a wider bound than the 35
        ''' used for most identifiers here.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(140),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)>
        Public Property InstrForDbtrAgt() As String
            Get
                Return Me._instrForDbtrAgt
            End Get
            Set(value As String)
                Me._instrForDbtrAgt = value
            End Set
        End Property

        ''' <summary>
        ''' Optional purpose of the payment, given as a choice object.
        ''' </summary>
        Public Property Purp() As Purpose2Choice
            Get
                Return Me._purp
            End Get
            Set(value As Purpose2Choice)
                Me._purp = value
            End Set
        End Property

        ''' <summary>
        ''' Repeats as RgltryRptg elements, one per entry, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RgltryRptg")>
        Public Property RgltryRptg() As List(Of RegulatoryReporting3)
            Get
                Return Me._rgltryRptg
            End Get
            Set(value As List(Of RegulatoryReporting3))
                Me._rgltryRptg = value
            End Set
        End Property

        ''' <summary>
        ''' Optional tax details for this transaction.
        ''' </summary>
        Public Property Tax() As TaxInformation8
            Get
                Return Me._tax
            End Get
            Set(value As TaxInformation8)
                Me._tax = value
            End Set
        End Property

        ''' <summary>
        ''' Each RemittanceLocation7 entry becomes one RltdRmtInf element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("RltdRmtInf")>
        Public Property RltdRmtInf() As List(Of RemittanceLocation7)
            Get
                Return Me._rltdRmtInf
            End Get
            Set(value As List(Of RemittanceLocation7))
                Me._rltdRmtInf = value
            End Set
        End Property

        ''' <summary>
        ''' Optional remittance information sent with the transfer.
        ''' </summary>
        Public Property RmtInf() As RemittanceInformation16
            Get
                Return Me._rmtInf
            End Get
            Set(value As RemittanceInformation16)
                Me._rmtInf = value
            End Set
        End Property

        ''' <summary>
        ''' Repeats as SplmtryData elements. A null list and an empty list both write nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SplmtryData")>
        Public Property SplmtryData() As List(Of SupplementaryData1)
            Get
                Return Me._splmtryData
            End Get
            Set(value As List(Of SupplementaryData1))
                Me._splmtryData = value
            End Set
        End Property
        ''' <summary>
        ''' The transaction serializer. Used alone, it writes a root named
        ''' CreditTransferTransaction34; inside a payment the enclosing element name comes from the
        ''' containing class.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If CreditTransferTransaction34._serializerXml Is Nothing Then
                    CreditTransferTransaction34._serializerXml = New XmlSerializer(GetType(CreditTransferTransaction34), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return CreditTransferTransaction34._serializerXml
            End Get
        End Property

    End Class
    ''' <summary>
    ''' How the transaction is to be processed: priority, service levels, local instrument and
    ''' category purpose. All four members are optional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class PaymentTypeInformation26

        ''' <summary>
        ''' Enum with no Specified companion in this class, so a priority value is written even if
        ''' never set.
        ''' </summary>
        Private _instrPrty As Priority2Code

        ''' <summary>
        ''' A list, so several service levels can be given; each entry is a choice between a code
        ''' and a proprietary string.
        ''' </summary>
        Private _svcLvl As List(Of ServiceLevel8Choice)

        Private _lclInstrm As LocalInstrument2Choice

        Private _ctgyPurp As CategoryPurpose1Choice

        Private Shared _serializerXml As XmlSerializer

        Public Property InstrPrty() As Priority2Code
            Get
                Return Me._instrPrty
            End Get
            Set(value As Priority2Code)
                Me._instrPrty = value
            End Set
        End Property

        ''' <summary>
        ''' Every entry becomes its own SvcLvl element, in list order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SvcLvl")>
        Public Property SvcLvl() As List(Of ServiceLevel8Choice)
            Get
                Return Me._svcLvl
            End Get
            Set(value As List(Of ServiceLevel8Choice))
                Me._svcLvl = value
            End Set
        End Property

        ''' <summary>
        ''' Optional local instrument, given as a code or a proprietary string.
        ''' </summary>
        Public Property LclInstrm() As LocalInstrument2Choice
            Get
                Return Me._lclInstrm
            End Get
            Set(value As LocalInstrument2Choice)
                Me._lclInstrm = value
            End Set
        End Property

        ''' <summary>
        ''' Optional category purpose, also given as a code or a proprietary string.
        ''' </summary>
        Public Property CtgyPurp() As CategoryPurpose1Choice
            Get
                Return Me._ctgyPurp
            End Get
            Set(value As CategoryPurpose1Choice)
                Me._ctgyPurp = value
            End Set
        End Property


        ''' <summary>
        ''' The serializer for PaymentTypeInformation26 is built on first access and then reused.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If PaymentTypeInformation26._serializerXml Is Nothing Then
                    PaymentTypeInformation26._serializerXml = New XmlSerializer(GetType(PaymentTypeInformation26), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return PaymentTypeInformation26._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A service level given either as a code (Cd) or as a proprietary string (Prtry). Both
    ''' alternatives are strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
            System.SerializableAttribute(),
            System.Diagnostics.DebuggerStepThroughAttribute(),
            System.ComponentModel.DesignerCategoryAttribute("code"),
            System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class ServiceLevel8Choice

        ''' <summary>
        ''' The text of whichever alternative is chosen; on its own it does not say which one.
        ''' </summary>
        Private _item As String

        ''' <summary>
        ''' Selector read and written by the serializer in step with _item.
        ''' </summary>
        Private _itemElementName As ItemChoiceType4

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Cd and Prtry are both strings, so the type cannot pick the element. XmlChoiceIdentifier
        ''' makes the serializer take the element name from ItemElementName when writing, and set
        ''' ItemElementName from the element it reads. Setting Item without setting the selector
        ''' writes it under whatever name the enum's default value maps to.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd"),
     System.Xml.Serialization.XmlElementAttribute("Prtry"),
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(value As String)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the selector itself out of the XML. The serializer matches its enum
        ''' member names to the element names Cd and Prtry.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ItemElementName() As ItemChoiceType4
            Get
                Return Me._itemElementName
            End Get
            Set(value As ItemChoiceType4)
                Me._itemElementName = value
            End Set
        End Property


        ''' <summary>
        ''' Builds the ServiceLevel8Choice serializer once, on first use; the choice selector
        ''' mapping is resolved when it is built.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If ServiceLevel8Choice._serializerXml Is Nothing Then
                    ServiceLevel8Choice._serializerXml = New XmlSerializer(GetType(ServiceLevel8Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return ServiceLevel8Choice._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The same Cd/Prtry string choice as ServiceLevel8Choice, but with its own selector type
    ''' ItemChoiceType5. Selector values cannot be copied between the two classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class LocalInstrument2Choice
        ''' <summary>
        ''' Either the code or the proprietary text, as picked by _itemElementName.
        ''' </summary>
        Private _item As String

        ''' <summary>
        ''' Selector of type ItemChoiceType5 that names the element for _item.
        ''' </summary>
        Private _itemElementName As ItemChoiceType5

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' When writing, the selector decides between Cd and Prtry; when reading, the element found
        ''' sets the selector.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd"),
     System.Xml.Serialization.XmlElementAttribute("Prtry"),
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(value As String)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this selector out of the XML; it exists only to steer the Item mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ItemElementName() As ItemChoiceType5
            Get
                Return Me._itemElementName
            End Get
            Set(value As ItemChoiceType5)
                Me._itemElementName = value
            End Set
        End Property


        ''' <summary>
        ''' The LocalInstrument2Choice serializer is cached here after its first use.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If LocalInstrument2Choice._serializerXml Is Nothing Then
                    LocalInstrument2Choice._serializerXml = New XmlSerializer(GetType(LocalInstrument2Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return LocalInstrument2Choice._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Category purpose given as a code or a proprietary string. The element is chosen by the
    ''' ItemChoiceType6 selector.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class CategoryPurpose1Choice

        ''' <summary>
        ''' The value of the chosen alternative.
        ''' </summary>
        Private _item As String

        ''' <summary>
        ''' Must be set together with _item for the intended element name to appear.
        ''' </summary>
        Private _itemElementName As ItemChoiceType6

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' With XmlChoiceIdentifier, setting only Item leaves the element name to the selector's
        ''' current value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd"),
            System.Xml.Serialization.XmlElementAttribute("Prtry"),
            System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(value As String)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' This selector never appears in the XML; the serializer only reads it to name the Item
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ItemElementName() As ItemChoiceType6
            Get
                Return Me._itemElementName
            End Get
            Set(value As ItemChoiceType6)
                Me._itemElementName = value
            End Set
        End Property


        ''' <summary>
        ''' The CategoryPurpose1Choice serializer is built once, on first use, and then reused.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If CategoryPurpose1Choice._serializerXml Is Nothing Then
                    CategoryPurpose1Choice._serializerXml = New XmlSerializer(GetType(CategoryPurpose1Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return CategoryPurpose1Choice._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Identifies an agent; any of the agent properties of CreditTransferTransaction34 uses this
    ''' type. The institution is required and the branch is optional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class BranchAndFinancialInstitutionIdentification6

        ''' <summary>
        ''' The institution's identifiers.
        ''' </summary>
        Private _finInstnId As FinancialInstitutionIdentification18

        ''' <summary>
        ''' Optional branch details within that institution.
        ''' </summary>
        Private _brnchId As BranchData3

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Required rejects only Nothing here. An institution object with every member empty still
        ''' passes this check.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute()>
        Public Property FinInstnId() As FinancialInstitutionIdentification18
            Get
                Return Me._finInstnId
            End Get
            Set(value As FinancialInstitutionIdentification18)
                Me._finInstnId = value
            End Set
        End Property

        ''' <summary>
        ''' Optional branch data; leave it Nothing when no branch is given.
        ''' </summary>
        Public Property BrnchId() As BranchData3
            Get
                Return Me._brnchId
            End Get
            Set(value As BranchData3)
                Me._brnchId = value
            End Set
        End Property

        ''' <summary>
        ''' Serializer for BranchAndFinancialInstitutionIdentification6, cached after the first
        ''' call.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If BranchAndFinancialInstitutionIdentification6._serializerXml Is Nothing Then
                    BranchAndFinancialInstitutionIdentification6._serializerXml = New XmlSerializer(GetType(BranchAndFinancialInstitutionIdentification6), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return BranchAndFinancialInstitutionIdentification6._serializerXml
            End Get
        End Property


    End Class

    ''' <summary>
    ''' Identifies a financial institution by BIC, clearing-system membership, LEI, name and
    ''' address, or another identifier. Every member is optional, and nothing here requires at least
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
        System.SerializableAttribute(),
            System.Diagnostics.DebuggerStepThroughAttribute(),
            System.ComponentModel.DesignerCategoryAttribute("code"),
            System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class FinancialInstitutionIdentification18

        ''' <summary>
        ''' Holds the BIC text checked by the pattern on BICFI.
        ''' </summary>
        Private _bICFI As String

        Private _clrSysMmbId As ClearingSystemMemberIdentification2

        Private _lEI As String

        Private _nm As String

        Private _pstlAdr As PostalAddress24

        Private _othr As GenericFinancialIdentification1

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Four letters or digits, two letters, two letters or digits, then an optional group of
        ''' three: 8 or 11 characters in all. "ABCDESMMXXX" splits as ABCD, ES, MM, XXX and passes.
        ''' A 10-character value fails, because the last group must be exactly three or absent.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z0-9]{4,4}[A-Z]{2,2}[A-Z0-9]{2,2}([A-Z0-9]{3,3}){0,1}")>
        Public Property BICFI() As String
            Get
                Return Me._bICFI
            End Get
            Set(value As String)
                Me._bICFI = value
            End Set
        End Property

        ''' <summary>
        ''' Optional membership in a clearing system.
        ''' </summary>
        Public Property ClrSysMmbId() As ClearingSystemMemberIdentification2
            Get
                Return Me._clrSysMmbId
            End Get
            Set(value As ClearingSystemMemberIdentification2)
                Me._clrSysMmbId = value
            End Set
        End Property

        ''' <summary>
        ''' Eighteen uppercase letters or digits followed by two digits, 20 characters in total. A
        ''' 20-character value ending in a letter fails, and lowercase letters fail anywhere.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z0-9]{18,18}[0-9]{2,2}")>
        Public Property LEI() As String
            Get
                Return Me._lEI
            End Get
            Set(value As String)
                Me._lEI = value
            End Set
        End Property

        ''' <summary>
        ''' Institution name, 1 to 140 characters when present.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(140),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)>
        Public Property Nm() As String
            Get
                Return Me._nm
            End Get
            Set(value As String)
                Me._nm = value
            End Set
        End Property

        ''' <summary>
        ''' Optional postal address of the institution.
        ''' </summary>
        Public Property PstlAdr() As PostalAddress24
            Get
                Return Me._pstlAdr
            End Get
            Set(value As PostalAddress24)
                Me._pstlAdr = value
            End Set
        End Property

        ''' <summary>
        ''' Optional identifier that is not a BIC, clearing id or LEI.
        ''' </summary>
        Public Property Othr() As GenericFinancialIdentification1
            Get
                Return Me._othr
            End Get
            Set(value As GenericFinancialIdentification1)
                Me._othr = value
            End Set
        End Property


        ''' <summary>
        ''' The FinancialInstitutionIdentification18 serializer is built on first read and then
        ''' reused.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If FinancialInstitutionIdentification18._serializerXml Is Nothing Then
                    FinancialInstitutionIdentification18._serializerXml = New XmlSerializer(GetType(FinancialInstitutionIdentification18), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return FinancialInstitutionIdentification18._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Identifies an institution by its member id within a clearing system. The member id is
    ''' required and the system is optional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
  System.SerializableAttribute(),
  System.Diagnostics.DebuggerStepThroughAttribute(),
  System.ComponentModel.DesignerCategoryAttribute("code"),
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class ClearingSystemMemberIdentification2

        ''' <summary>
        ''' Optional clearing system, given as a code or a proprietary string.
        ''' </summary>
        Private _clrSysId As ClearingSystemIdentification2Choice

        Private _mmbId As String

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' May stay Nothing; only MmbId is required in this class.
        ''' </summary>
        Public Property ClrSysId() As ClearingSystemIdentification2Choice
            Get
                Return Me._clrSysId
            End Get
            Set(value As ClearingSystemIdentification2Choice)
                Me._clrSysId = value
            End Set
        End Property

        ''' <summary>
        ''' Required rejects null and blank values, and the length bound then caps the id at 35
        ''' characters.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
     System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property MmbId() As String
            Get
                Return Me._mmbId
            End Get
            Set(value As String)
                Me._mmbId = value
            End Set
        End Property

        ''' <summary>
        ''' Serializer for ClearingSystemMemberIdentification2, kept after its first creation.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If ClearingSystemMemberIdentification2._serializerXml Is Nothing Then
                    ClearingSystemMemberIdentification2._serializerXml = New XmlSerializer(GetType(ClearingSystemMemberIdentification2), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return ClearingSystemMemberIdentification2._serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Clearing system given as a code or a proprietary string, with ItemChoiceType2 as the
    ''' selector.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
            System.SerializableAttribute(),
            System.Diagnostics.DebuggerStepThroughAttribute(),
            System.ComponentModel.DesignerCategoryAttribute("code"),
            System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class ClearingSystemIdentification2Choice

        ''' <summary>
        ''' The text of the chosen alternative.
        ''' </summary>
        Private _item As String

        ''' <summary>
        ''' Tells the serializer whether _item is written as Cd or as Prtry.
        ''' </summary>
        Private _itemElementName As ItemChoiceType2

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Like the other string choices here, the element name comes from ItemElementName, not
        ''' from the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd"),
     System.Xml.Serialization.XmlElementAttribute("Prtry"),
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(value As String)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps it out of the XML; only the serializer's choice mapping uses it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ItemElementName() As ItemChoiceType2
            Get
                Return Me._itemElementName
            End Get
            Set(value As ItemChoiceType2)
                Me._itemElementName = value
            End Set
        End Property


        ''' <summary>
        ''' The ClearingSystemIdentification2Choice serializer is built once, on first use.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If ClearingSystemIdentification2Choice._serializerXml Is Nothing Then
                    ClearingSystemIdentification2Choice._serializerXml = New XmlSerializer(GetType(ClearingSystemIdentification2Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return ClearingSystemIdentification2Choice._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A generic institution identifier: a required id, an optional scheme and an optional issuer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
         System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.ComponentModel.DesignerCategoryAttribute("code"),
         System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class GenericFinancialIdentification1

        ''' <summary>
        ''' Backing field for the required Id.
        ''' </summary>
        Private _id As String

        Private _schmeNm As FinancialIdentificationSchemeName1Choice

        Private _issr As String

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Required plus 1 to 35 characters, so null, "" and whitespace-only values fail.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
         System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property Id() As String
            Get
                Return Me._id
            End Get
            Set(value As String)
                Me._id = value
            End Set
        End Property

        ''' <summary>
        ''' Optional scheme, given as a code or a proprietary string.
        ''' </summary>
        Public Property SchmeNm() As FinancialIdentificationSchemeName1Choice
            Get
                Return Me._schmeNm
            End Get
            Set(value As FinancialIdentificationSchemeName1Choice)
                Me._schmeNm = value
            End Set
        End Property

        ''' <summary>
        ''' Optional issuer of the id. Null passes, but "" fails the minimum length.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
            System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
            System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property Issr() As String
            Get
                Return Me._issr
            End Get
            Set(value As String)
                Me._issr = value
            End Set
        End Property


        ''' <summary>
        ''' The GenericFinancialIdentification1 serializer is cached in the shared field after its
        ''' first use.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If GenericFinancialIdentification1._serializerXml Is Nothing Then
                    GenericFinancialIdentification1._serializerXml = New XmlSerializer(GetType(GenericFinancialIdentification1), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return GenericFinancialIdentification1._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Scheme name given as a code or a proprietary string, with ItemChoiceType3 as the selector.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
  System.SerializableAttribute(),
  System.Diagnostics.DebuggerStepThroughAttribute(),
  System.ComponentModel.DesignerCategoryAttribute("code"),
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class FinancialIdentificationSchemeName1Choice

        ''' <summary>
        ''' The chosen code or proprietary text.
        ''' </summary>
        Private _item As String

        ''' <summary>
        ''' The selector paired with _item.
        ''' </summary>
        Private _itemElementName As ItemChoiceType3

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' The element name is taken from ItemElementName when writing and recorded there when
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd"),
     System.Xml.Serialization.XmlElementAttribute("Prtry"),
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(value As String)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this selector out of the XML output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ItemElementName() As ItemChoiceType3
            Get
                Return Me._itemElementName
            End Get
            Set(value As ItemChoiceType3)
                Me._itemElementName = value
            End Set
        End Property


        ''' <summary>
        ''' Serializer for FinancialIdentificationSchemeName1Choice, built on the first call.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If FinancialIdentificationSchemeName1Choice._serializerXml Is Nothing Then
                    FinancialIdentificationSchemeName1Choice._serializerXml = New XmlSerializer(GetType(FinancialIdentificationSchemeName1Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return FinancialIdentificationSchemeName1Choice._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Branch details: id, LEI, name and address, all optional. The LEI and name rules match
    ''' FinancialInstitutionIdentification18.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
        System.SerializableAttribute(),
        System.Diagnostics.DebuggerStepThroughAttribute(),
        System.ComponentModel.DesignerCategoryAttribute("code"),
        System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class BranchData3


        ''' <summary>
        ''' Optional branch id.
        ''' </summary>
        Private _id As String

        ''' <summary>
        ''' Optional branch LEI.
        ''' </summary>
        Private _lEI As String

        ''' <summary>
        ''' Optional branch name.
        ''' </summary>
        Private _nm As String

        ''' <summary>
        ''' Optional branch address.
        ''' </summary>
        Private _pstlAdr As PostalAddress24

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' 1 to 35 characters when present; leave it Nothing for no id.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property Id() As String
            Get
                Return Me._id
            End Get
            Set(value As String)
                Me._id = value
            End Set
        End Property

        ''' <summary>
        ''' The same 20-character LEI pattern as FinancialInstitutionIdentification18.LEI.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z0-9]{18,18}[0-9]{2,2}")>
        Public Property LEI() As String
            Get
                Return Me._lEI
            End Get
            Set(value As String)
                Me._lEI = value
            End Set
        End Property

        ''' <summary>
        ''' Branch name, up to 140 characters.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(140),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)>
        Public Property Nm() As String
            Get
                Return Me._nm
            End Get
            Set(value As String)
                Me._nm = value
            End Set
        End Property

        ''' <summary>
        ''' The same address type as the institution's PstlAdr.
        ''' </summary>
        Public Property PstlAdr() As PostalAddress24
            Get
                Return Me._pstlAdr
            End Get
            Set(value As PostalAddress24)
                Me._pstlAdr = value
            End Set
        End Property


        ''' <summary>
        ''' The BranchData3 serializer is built once and then reused.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If BranchData3._serializerXml Is Nothing Then
                    BranchData3._serializerXml = New XmlSerializer(GetType(BranchData3), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return BranchData3._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' An account: a required identifier, plus optional type, currency, name and proxy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
            System.SerializableAttribute(),
            System.Diagnostics.DebuggerStepThroughAttribute(),
            System.ComponentModel.DesignerCategoryAttribute("code"),
            System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class CashAccount38

        ''' <summary>
        ''' A choice object that holds either an IBAN or another identifier.
        ''' </summary>
        Private _id As AccountIdentification4Choice

        Private _tp As CashAccountType2Choice

        Private _ccy As String

        Private _nm As String

        Private _prxy As ProxyAccountIdentification1

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Required rejects Nothing only. An AccountIdentification4Choice with no Item passes this
        ''' check but writes an empty Id element.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute()>
        Public Property Id() As AccountIdentification4Choice
            Get
                Return Me._id
            End Get
            Set(value As AccountIdentification4Choice)
                Me._id = value
            End Set
        End Property

        ''' <summary>
        ''' Optional account type, given as a choice object.
        ''' </summary>
        Public Property Tp() As CashAccountType2Choice
            Get
                Return Me._tp
            End Get
            Set(value As CashAccountType2Choice)
                Me._tp = value
            End Set
        End Property

        ''' <summary>
        ''' Three uppercase letters when present, for example EUR. Null or empty skips the check.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z]{3,3}")>
        Public Property Ccy() As String
            Get
                Return Me._ccy
            End Get
            Set(value As String)
                Me._ccy = value
            End Set
        End Property

        ''' <summary>
        ''' Account name, 1 to 70 characters. This is narrower than the 140 allowed for institution
        ''' names.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(70),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(70, MinimumLength:=1)>
        Public Property Nm() As String
            Get
                Return Me._nm
            End Get
            Set(value As String)
                Me._nm = value
            End Set
        End Property

        ''' <summary>
        ''' Optional proxy identification for the account.
        ''' </summary>
        Public Property Prxy() As ProxyAccountIdentification1
            Get
                Return Me._prxy
            End Get
            Set(value As ProxyAccountIdentification1)
                Me._prxy = value
            End Set
        End Property


        ''' <summary>
        ''' The CashAccount38 serializer is built once, on first access, and then reused.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If CashAccount38._serializerXml Is Nothing Then
                    CashAccount38._serializerXml = New XmlSerializer(GetType(CashAccount38), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return CashAccount38._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Account identifier given either as an IBAN string or as a GenericAccountIdentification1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
  System.SerializableAttribute(),
  System.Diagnostics.DebuggerStepThroughAttribute(),
  System.ComponentModel.DesignerCategoryAttribute("code"),
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class AccountIdentification4Choice

        ''' <summary>
        ''' A String or a GenericAccountIdentification1; the runtime type picks the element.
        ''' </summary>
        Private _item As Object

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' A String value is written as IBAN and a GenericAccountIdentification1 as Othr. No
        ''' pattern is attached here, so the IBAN text is not checked by any attribute in this
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IBAN", GetType(String)),
     System.Xml.Serialization.XmlElementAttribute("Othr", GetType(GenericAccountIdentification1))>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set(value As Object)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' The AccountIdentification4Choice serializer is cached after its first use.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If AccountIdentification4Choice._serializerXml Is Nothing Then
                    AccountIdentification4Choice._serializerXml = New XmlSerializer(GetType(AccountIdentification4Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return AccountIdentification4Choice._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' A non-IBAN account identifier: a required id, an optional scheme name and an optional
    ''' issuer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
            System.SerializableAttribute(),
            System.Diagnostics.DebuggerStepThroughAttribute(),
            System.ComponentModel.DesignerCategoryAttribute("code"),
            System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class GenericAccountIdentification1

        ''' <summary>
        ''' Backing field for the required account id.
        ''' </summary>
        Private _id As String

        Private _schmeNm As AccountSchemeName1Choice

        Private _issr As String

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Capped at 34 characters, one fewer than the 35 used for most ids in this namespace. A
        ''' 35-character account id fails here.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RequiredAttribute(),
     System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(34),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(34, MinimumLength:=1)>
        Public Property Id() As String
            Get
                Return Me._id
            End Get
            Set(value As String)
                Me._id = value
            End Set
        End Property

        ''' <summary>
        ''' Optional scheme, given as a code or a proprietary string.
        ''' </summary>
        Public Property SchmeNm() As AccountSchemeName1Choice
            Get
                Return Me._schmeNm
            End Get
            Set(value As AccountSchemeName1Choice)
                Me._schmeNm = value
            End Set
        End Property

        ''' <summary>
        ''' Optional issuer, 1 to 35 characters.
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1),
     System.ComponentModel.DataAnnotations.MaxLengthAttribute(35),
     System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)>
        Public Property Issr() As String
            Get
                Return Me._issr
            End Get
            Set(value As String)
                Me._issr = value
            End Set
        End Property


        ''' <summary>
        ''' The GenericAccountIdentification1 serializer is built on first access and then reused.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If GenericAccountIdentification1._serializerXml Is Nothing Then
                    GenericAccountIdentification1._serializerXml = New XmlSerializer(GetType(GenericAccountIdentification1), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return GenericAccountIdentification1._serializerXml
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Account scheme name given as a code or a proprietary string, with ItemChoiceType8 as the
    ''' selector.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
  System.SerializableAttribute(),
  System.Diagnostics.DebuggerStepThroughAttribute(),
  System.ComponentModel.DesignerCategoryAttribute("code"),
  System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>
    Public Class AccountSchemeName1Choice

        ''' <summary>
        ''' The text of the chosen alternative.
        ''' </summary>
        Private _item As String

        ''' <summary>
        ''' Names the element that _item is written as.
        ''' </summary>
        Private _itemElementName As ItemChoiceType8

        Private Shared _serializerXml As XmlSerializer

        ''' <summary>
        ''' Both alternatives are strings, so the choice comes entirely from ItemElementName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd"),
     System.Xml.Serialization.XmlElementAttribute("Prtry"),
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(value As String)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps it out of the XML; set it whenever Item is set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property ItemElementName() As ItemChoiceType8
            Get
                Return Me._itemElementName
            End Get
            Set(value As ItemChoiceType8)
                Me._itemElementName = value
            End Set
        End Property

        ''' <summary>
        ''' The AccountSchemeName1Choice serializer, built once and held in the shared field.
        ''' </summary>
        Private Shared ReadOnly Property Serializer As XmlSerializer
            Get
                If AccountSchemeName1Choice._serializerXml Is Nothing Then
                    AccountSchemeName1Choice._serializerXml = New XmlSerializer(GetType(AccountSchemeName1Choice), "urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")
                End If
                Return AccountSchemeName1Choice._serializerXml
            End Get
        End Property
    End Class

End Namespace
