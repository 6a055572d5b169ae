' Models an ISO 20022 pain.001.001.09 customer credit transfer initiation as classes that
' XmlSerializer turns into XML and reads back. Document is the only class here marked as an XML
' root. Its CstmrCdtTrfInitn child leads to the group header, the list of payment information
' blocks and supplementary data, with parties, postal addresses, identifications and garnishment
' details further down. Properties pass values straight to private fields without checks. The
' DataAnnotations attributes state length, pattern and required rules that take effect only when a
' DataAnnotations Validator is run, and each class lazily caches its own XmlSerializer in a shared
' field.
Imports System.Xml.Serialization
Imports System.ComponentModel.DataAnnotations

Namespace Transferencias_PagosSEPA
    ''' <summary>
    ''' <para>
    ''' Document : Root element of the customer credit transfer initiation message.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09", IsNullable:=False)> _
    Public Class Document
        ''' <summary>
        ''' Only child of the root. When it is Nothing, XmlSerializer writes an empty Document
        ''' element, so only the Required rule, and only when validation is run, reports a missing
        ''' initiation.
        ''' </summary>
        Private _cstmrCdtTrfInitn As CustomerCreditTransferInitiationV09
        ''' <summary>
        ''' Shared, so one cached serializer serves every Document instance. It stays Nothing until
        ''' the Serializer property is first read, and each class in this namespace keeps its own
        ''' separate field.
        ''' </summary>
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Customer Credit Transfer Initiation . Initiation of credit transfers.</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.Required()> _
        Public Property CstmrCdtTrfInitn() As CustomerCreditTransferInitiationV09
            Get
                ' Returns the stored object itself, so edits made through the result change this
                ' document.
                Return _cstmrCdtTrfInitn
            End Get
            Set(ByVal value As CustomerCreditTransferInitiationV09)
                ' Stores the reference exactly as given, Nothing included; nothing here copies or
                ' validates it.
                _cstmrCdtTrfInitn = value
            End Set
        End Property

        ''' <summary>
        ''' Builds the serializer lazily. Constructing an XmlSerializer inspects the type and every
        ''' type its members reach, so keeping one instance avoids paying that cost on each use.
        ''' </summary>
        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                ' Nothing here means no read has happened yet in this class; the instance built on
                ' that first read is reused by all later reads.
                If _serializerXml Is Nothing Then
                    ' Because Document carries XmlRoot with the pain.001.001.09 namespace and
                    ' IsNullable False, this serializer writes a root element named Document in
                    ' that namespace, with no xsi:nil marker.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(Document))

                End If
                ' Hands back the same instance on every read after the first.
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Customer Credit Transfer Initiation : Group header, payment information blocks and supplementary data.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class CustomerCreditTransferInitiationV09
        ''' <summary>
        ''' Header holding the message id, timestamp, transaction count and control sum. Required
        ''' flags Nothing, but nothing here checks that its NbOfTxs or CtrlSum match the PmtInf
        ''' contents.
        ''' </summary>
        Private _grpHdr As GroupHeader85
        ''' <summary>
        ''' Payment information blocks. The property carries XmlElement PmtInf, so each list item is
        ''' written as its own PmtInf element directly under CstmrCdtTrfInitn, with no wrapping
        ''' collection element.
        ''' </summary>
        Private _pmtInf As List(Of PaymentInstruction30)
        ''' <summary>
        ''' Optional. Nothing or an empty list writes no SplmtryData element at all.
        ''' </summary>
        Private _splmtryData As List(Of SupplementaryData1)
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Group Header . Set of characteristics shared by all individual transactions included in the message.</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.Required()> _
        Public Property GrpHdr() As GroupHeader85
            Get
                Return _grpHdr
            End Get
            Set(ByVal value As GroupHeader85)
                ' Keeps only the reference, so later changes to the header object still show up
                ' when this initiation is serialized.
                _grpHdr = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Payment Information . Set of elements used to specify or further specify the execution of the set of
        '''  credit transfers that is requested by the "Initiating Party" to the "Debtor".</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("PmtInf"), _
         System.ComponentModel.DataAnnotations.Required()> _
        Public Property PmtInf() As List(Of PaymentInstruction30)
            Get
                ' Hands out the live list, so callers add blocks through this getter once a list
                ' is assigned. Before that it returns Nothing, and calling Add on the result
                ' throws NullReferenceException.
                Return _pmtInf
            End Get
            Set(ByVal value As List(Of PaymentInstruction30))
                ' Required rejects only Nothing. An empty list passes validation, yet it
                ' serializes to no PmtInf elements.
                _pmtInf = value
            End Set
        End Property

        ''' <summary>
        ''' <para>Supplementary Data: Additional information that can not be captured in the structured elements
        ''' and/or any other specific block.</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SplmtryData")> _
        Public Property SplmtryData() As List(Of SupplementaryData1)
            Get
                ' Same live-list rule as PmtInf: it stays Nothing until a list is assigned.
                Return _splmtryData
            End Get
            Set(ByVal value As List(Of SupplementaryData1))
                _splmtryData = value
            End Set
        End Property

        ''' <summary>
        ''' This cache belongs to this class alone and is separate from the Document serializer.
        ''' </summary>
        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' This class has no XmlRoot, so the top element written by this serializer
                    ' takes the class name rather than CstmrCdtTrfInitn. Its output therefore
                    ' differs from the fragment written inside a Document.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(CustomerCreditTransferInitiationV09))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Group Header : Set of characteristics shared by all transactions of the message.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class GroupHeader85
        ''' <summary>
        ''' Message identification: Required and 1 to 35 characters. An empty string fails both
        ''' Required and the minimum length when validated.
        ''' </summary>
        Private _msgId As String
        ''' <summary>
        ''' With no DataType setting, this serializes as xs:dateTime, so the time of day is kept. A
        ''' Utc value gets a trailing Z, a Local value gets its offset, and an Unspecified value
        ''' gets no zone suffix.
        ''' </summary>
        Private _creDtTm As Date
        ''' <summary>
        ''' Zero or more authorisations, each written as a repeated Authstn element; Nothing writes
        ''' none.
        ''' </summary>
        Private _authstn As List(Of Authorisation1Choice)
        ''' <summary>
        ''' The count is kept as text, so up to 15 digits and leading zeros fit. It is set
        ''' independently of the number of transactions actually present.
        ''' </summary>
        Private _nbOfTxs As String
        ''' <summary>
        ''' A Decimal value type, so it is never Nothing and starts at 0.
        ''' </summary>
        Private _ctrlSum As Decimal
        ''' <summary>
        ''' Initiating party; Required is checked only at validation time.
        ''' </summary>
        Private _initgPty As PartyIdentification135
        ''' <summary>
        ''' Optional forwarding agent; Nothing leaves out FwdgAgt.
        ''' </summary>
        Private _fwdgAgt As BranchAndFinancialInstitutionIdentification6
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Message Identification .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1), _
         System.ComponentModel.DataAnnotations.Required()> _
        Public Property MsgId() As String
            Get
                Return _msgId
            End Get
            Set(ByVal value As String)
                ' Stored untouched. Trimming or cutting the value to 35 characters is up to the
                ' caller.
                _msgId = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Creation Date Time .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.Required()> _
        Public Property CreDtTm() As Date
            Get
                ' Required has no effect on a Date. A value type is never Nothing, so an unset
                ' header still passes and carries the minimum Date value.
                Return _creDtTm
            End Get
            Set(ByVal value As Date)
                _creDtTm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Authorisation .
        '''</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Authstn")> _
        Public Property Authstn() As List(Of Authorisation1Choice)
            Get
                ' Returns the live list or Nothing; entries added through it appear in the next
                ' serialization.
                Return _authstn
            End Get
            Set(ByVal value As List(Of Authorisation1Choice))
                _authstn = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Number of Transactions .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[0-9]{1,15}"), _
         System.ComponentModel.DataAnnotations.Required()> _
        Public Property NbOfTxs() As String
            Get
                ' The pattern must match the whole string: "3" and "000000000000003" pass, while
                ' "1,000" and any 16-digit value fail. An empty string gets past the pattern, but
                ' Required rejects it.
                Return _nbOfTxs
            End Get
            Set(ByVal value As String)
                _nbOfTxs = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Control Sum .
        '''</para>
        ''' </summary>
        Public Property CtrlSum() As Decimal
            Get
                ' Written with invariant formatting and the decimal's own scale. For example,
                ' 100.25 plus 50.75 gives 151.00 and appears as 151.00, with a dot separator
                ' whatever the thread culture.
                Return _ctrlSum
            End Get
            Set(ByVal value As Decimal)
                _ctrlSum = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Initiating Party .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.Required()> _
        Public Property InitgPty() As PartyIdentification135
            Get
                ' Returns the party object by reference, not a copy.
                Return _initgPty
            End Get
            Set(ByVal value As PartyIdentification135)
                _initgPty = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Forwarding Agent .
        '''</para>
        ''' </summary>
        Public Property FwdgAgt() As BranchAndFinancialInstitutionIdentification6
            Get
                Return _fwdgAgt
            End Get
            Set(ByVal value As BranchAndFinancialInstitutionIdentification6)
                _fwdgAgt = value
            End Set
        End Property

        ''' <summary>
        ''' Cache for serializing a GroupHeader85 on its own; it shares no state with the Document
        ''' serializer.
        ''' </summary>
        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' When this instance writes a header by itself, the type name GroupHeader85
                    ' becomes the top element name.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(GroupHeader85))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Authorisation : Type of authorisation, as a code or in free text.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class Authorisation1Choice
        ''' <summary>
        ''' Holds either an Authorisation1Code value or a String. The runtime type of the stored
        ''' value decides whether Cd or Prtry is written.
        ''' </summary>
        Private _item As Object
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Code Cd : Specifies the type of authorisation (for example, by two crypto key and so on), in a coded format,
        '''  for a credit transfer transaction. Prtry: Specifies the type of authorisation (for example, by two crypto
        '''  key and so on) in free text for a credit transfer transaction.</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd", GetType(Authorisation1Code)), _
         System.Xml.Serialization.XmlElementAttribute("Prtry", GetType(String))> _
        Public Property Item() As Object
            Get
                ' After deserialization, callers must test the type of the result: a Cd element
                ' yields the enum and a Prtry element yields a String.
                Return _item
            End Get
            Set(ByVal value As Object)
                ' Accepts any object. A value of another type is caught only at serialization,
                ' where XmlSerializer throws InvalidOperationException. Nothing writes neither Cd
                ' nor Prtry.
                _item = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' Any mapping error in the XmlElement attributes on Item comes out as an
                    ' exception on this first construction.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(Authorisation1Choice))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Supplementary Data</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class SupplementaryData1
        ''' <summary>
        ''' Optional place-and-name text of 1 to 350 characters.
        ''' </summary>
        Private _plcAndNm As String
        ''' <summary>
        ''' Arbitrary XML content held as a DOM element. It is kept by reference, so its owning
        ''' XmlDocument stays reachable through this object.
        ''' </summary>
        Private _envlp As System.Xml.XmlElement
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Place And Name .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(350), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(350, MinimumLength:=1)> _
        Public Property PlcAndNm() As String
            Get
                Return _plcAndNm
            End Get
            Set(ByVal value As String)
                _plcAndNm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Envelope .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.Required()> _
        Public Property Envlp() As System.Xml.XmlElement
            Get
                ' Returns the stored XmlElement itself, so changes to its nodes alter what is
                ' serialized later.
                Return _envlp
            End Get
            Set(ByVal value As System.Xml.XmlElement)
                ' Required rejects only Nothing; any element, empty or not, passes.
                _envlp = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(SupplementaryData1))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Garnishment Type Choice </para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class GarnishmentType1Choice
        ''' <summary>
        ''' Text for whichever of Cd or Prtry is chosen. Both alternatives are strings, so the value
        ''' alone cannot decide the element name.
        ''' </summary>
        Private _item As String
        ''' <summary>
        ''' Discriminator that the XmlChoiceIdentifier attribute pairs with Item; it names the
        ''' element, Cd or Prtry, that receives the text.
        ''' </summary>
        Private _itemElementName As ItemChoiceType15
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Code Cd : Specifies the type of garnishment, in a coded form, as reported in the remittance advice.
        '''  Proprietary Prtry : Specifies the type of garnishment, in a proprietary form, as reported in the remittance advice.
        ''' </para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd"), _
         System.Xml.Serialization.XmlElementAttribute("Prtry"), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return _item
            End Get
            Set(ByVal value As String)
                ' Setting only Item leaves ItemElementName at its earlier value, or at the enum's
                ' zero value on a new object, so set both together.
                _item = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the discriminator out of the XML. On reading, XmlSerializer fills it
        ''' from the element name it found, Cd or Prtry.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType15
            Get
                Return _itemElementName
            End Get
            Set(ByVal value As ItemChoiceType15)
                _itemElementName = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' The constructor finds ItemElementName by the name given in
                    ' XmlChoiceIdentifier, so renaming that property without updating the
                    ' attribute makes this line throw.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(GarnishmentType1Choice))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Garnishment Type </para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class GarnishmentType1
        ''' <summary>
        ''' Required choice between a coded and a proprietary garnishment type.
        ''' </summary>
        Private _cdOrPrtry As GarnishmentType1Choice
        ''' <summary>
        ''' Optional issuer of that code, 1 to 35 characters.
        ''' </summary>
        Private _issr As String
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Type CdOrPrtry : Specifies the category of the garnishment.</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.Required()> _
        Public Property CdOrPrtry() As GarnishmentType1Choice
            Get
                Return _cdOrPrtry
            End Get
            Set(ByVal value As GarnishmentType1Choice)
                _cdOrPrtry = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Type Issuer Issr : Entity that assigns the code or proprietary reference.</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
        System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
        System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Issr() As String
            Get
                Return _issr
            End Get
            Set(ByVal value As String)
                _issr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(GarnishmentType1))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Garnishment </para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class Garnishment3
        ''' <summary>
        ''' Required garnishment type, which wraps the Cd/Prtry choice plus its issuer.
        ''' </summary>
        Private _tp As GarnishmentType1
        ''' <summary>
        ''' Garnishee and administrator use the same party type as the initiating party in the group
        ''' header.
        ''' </summary>
        Private _grnshee As PartyIdentification135
        Private _grnshmtAdmstr As PartyIdentification135
        ''' <summary>
        ''' Reference number of 1 to 140 characters.
        ''' </summary>
        Private _refNb As String
        Private _dt As Date
        ''' <summary>
        ''' Remitted amount object; Nothing leaves out RmtdAmt.
        ''' </summary>
        Private _rmtdAmt As ActiveOrHistoricCurrencyAndAmount
        ''' <summary>
        ''' Both indicators are Booleans that start False, so an unset flag looks the same as an
        ''' explicit False.
        ''' </summary>
        Private _fmlyMdclInsrncInd As Boolean
        Private _mplyeeTermntnInd As Boolean
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Type .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.Required()> _
        Public Property Tp() As GarnishmentType1
            Get
                Return _tp
            End Get
            Set(ByVal value As GarnishmentType1)
                _tp = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Garnishee .
        '''</para>
        ''' </summary>
        Public Property Grnshee() As PartyIdentification135
            Get
                Return _grnshee
            End Get
            Set(ByVal value As PartyIdentification135)
                _grnshee = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Garnishment Administrator .
        '''</para>
        ''' </summary>
        Public Property GrnshmtAdmstr() As PartyIdentification135
            Get
                Return _grnshmtAdmstr
            End Get
            Set(ByVal value As PartyIdentification135)
                _grnshmtAdmstr = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Reference Number .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(140), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)> _
        Public Property RefNb() As String
            Get
                Return _refNb
            End Get
            Set(ByVal value As String)
                _refNb = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Date .
        '''</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property Dt() As Date
            Get
                ' DataType date makes XmlSerializer write only the year, month and day, so any
                ' time of day stored here is lost on a round trip, and reading back gives midnight
                ' of that day.
                Return _dt
            End Get
            Set(ByVal value As Date)
                _dt = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Remitted Amount .
        '''</para>
        ''' </summary>
        Public Property RmtdAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _rmtdAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _rmtdAmt = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Family Medical Insurance Indicator .
        '''</para>
        ''' </summary>
        Public Property FmlyMdclInsrncInd() As Boolean
            Get
                Return _fmlyMdclInsrncInd
            End Get
            Set(ByVal value As Boolean)
                _fmlyMdclInsrncInd = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Employee Termination Indicator .
        '''</para>
        ''' </summary>
        Public Property MplyeeTermntnInd() As Boolean
            Get
                Return _mplyeeTermntnInd
            End Get
            Set(ByVal value As Boolean)
                _mplyeeTermntnInd = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' Separate cache for Garnishment3 used as a top element.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(Garnishment3))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Party Identification </para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class PartyIdentification135
        ''' <summary>
        ''' Party name of 1 to 140 characters.
        ''' </summary>
        Private _nm As String
        Private _pstlAdr As PostalAddress24
        ''' <summary>
        ''' Either an organisation or a private identification, chosen through Party38Choice.
        ''' </summary>
        Private _id As Party38Choice
        ''' <summary>
        ''' Country of residence as two uppercase letters.
        ''' </summary>
        Private _ctryOfRes As String
        Private _ctctDtls As Contact4
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Name .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(140), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)> _
        Public Property Nm() As String
            Get
                Return _nm
            End Get
            Set(ByVal value As String)
                _nm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Postal Address .
        '''</para>
        ''' </summary>
        Public Property PstlAdr() As PostalAddress24
            Get
                Return _pstlAdr
            End Get
            Set(ByVal value As PostalAddress24)
                _pstlAdr = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Identification .
        '''</para>
        ''' </summary>
        Public Property Id() As Party38Choice
            Get
                Return _id
            End Get
            Set(ByVal value As Party38Choice)
                _id = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Country of Residence .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z]{2,2}")> _
        Public Property CtryOfRes() As String
            Get
                ' The whole string must be exactly two uppercase letters: ES passes, while es, E
                ' and ESP fail. The property has no Required, so Nothing and an empty string pass.
                Return _ctryOfRes
            End Get
            Set(ByVal value As String)
                _ctryOfRes = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Contact Details .
        '''</para>
        ''' </summary>
        Public Property CtctDtls() As Contact4
            Get
                Return _ctctDtls
            End Get
            Set(ByVal value As Contact4)
                _ctctDtls = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' Cache for PartyIdentification135 used on its own.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(PartyIdentification135))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    '''Postal Address</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class PostalAddress24
        ''' <summary>
        ''' Address type given either as a code or as a proprietary identification.
        ''' </summary>
        Private _adrTp As AddressType3Choice
        Private _dept As String
        Private _subDept As String
        Private _strtNm As String
        ''' <summary>
        ''' Building number, post box and post code allow at most 16 characters, fewer than the 70
        ''' allowed for street, department and floor.
        ''' </summary>
        Private _bldgNb As String
        Private _bldgNm As String
        Private _flr As String
        Private _pstBx As String
        Private _room As String
        Private _pstCd As String
        Private _twnNm As String
        Private _twnLctnNm As String
        Private _dstrctNm As String
        Private _ctrySubDvsn As String
        ''' <summary>
        ''' Country as two uppercase letters, checked by the same pattern rule as CtryOfRes.
        ''' </summary>
        Private _ctry As String
        ''' <summary>
        ''' Free-form address lines, written as repeated AdrLine elements. No DataAnnotations rule
        ''' checks the length or number of the lines.
        ''' </summary>
        Private _adrLine As List(Of String)
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Address Type .
        '''</para>
        ''' </summary>
        Public Property AdrTp() As AddressType3Choice
            Get
                Return _adrTp
            End Get
            Set(ByVal value As AddressType3Choice)
                _adrTp = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Department .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(70), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(70, MinimumLength:=1)> _
        Public Property Dept() As String
            Get
                Return _dept
            End Get
            Set(ByVal value As String)
                _dept = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Sub Department .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(70), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(70, MinimumLength:=1)> _
        Public Property SubDept() As String
            Get
                Return _subDept
            End Get
            Set(ByVal value As String)
                _subDept = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Street Name .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(70), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(70, MinimumLength:=1)> _
        Public Property StrtNm() As String
            Get
                Return _strtNm
            End Get
            Set(ByVal value As String)
                _strtNm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Building Number .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(16), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(16, MinimumLength:=1)> _
        Public Property BldgNb() As String
            Get
                Return _bldgNb
            End Get
            Set(ByVal value As String)
                _bldgNb = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Building Name .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property BldgNm() As String
            Get
                Return _bldgNm
            End Get
            Set(ByVal value As String)
                _bldgNm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Floor .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(70), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(70, MinimumLength:=1)> _
        Public Property Flr() As String
            Get
                Return _flr
            End Get
            Set(ByVal value As String)
                _flr = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Post Box .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(16), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(16, MinimumLength:=1)> _
        Public Property PstBx() As String
            Get
                Return _pstBx
            End Get
            Set(ByVal value As String)
                _pstBx = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Room .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(70), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(70, MinimumLength:=1)> _
        Public Property Room() As String
            Get
                Return _room
            End Get
            Set(ByVal value As String)
                _room = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Post Code .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(16), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(16, MinimumLength:=1)> _
        Public Property PstCd() As String
            Get
                Return _pstCd
            End Get
            Set(ByVal value As String)
                _pstCd = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Town Name .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property TwnNm() As String
            Get
                Return _twnNm
            End Get
            Set(ByVal value As String)
                _twnNm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Town Location Name .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property TwnLctnNm() As String
            Get
                Return _twnLctnNm
            End Get
            Set(ByVal value As String)
                _twnLctnNm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. District Name .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property DstrctNm() As String
            Get
                Return _dstrctNm
            End Get
            Set(ByVal value As String)
                _dstrctNm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Country Sub Division .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property CtrySubDvsn() As String
            Get
                Return _ctrySubDvsn
            End Get
            Set(ByVal value As String)
                _ctrySubDvsn = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Country .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z]{2,2}")> _
        Public Property Ctry() As String
            Get
                Return _ctry
            End Get
            Set(ByVal value As String)
                _ctry = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Address Line .
        '''</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AdrLine")> _
        Public Property AdrLine() As List(Of String)
            Get
                ' Live list or Nothing. An empty string entry still produces an empty AdrLine
                ' element.
                Return _adrLine
            End Get
            Set(ByVal value As List(Of String))
                _adrLine = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' Separate cache for PostalAddress24 used on its own.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(PostalAddress24))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    '''Address Type</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class AddressType3Choice
        ''' <summary>
        ''' Either an AddressType2Code value, written as Cd, or a GenericIdentification30, written
        ''' as Prtry.
        ''' </summary>
        Private _item As Object
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Code Cd : Address type code</para>
        ''' <para>
        '''. Proprietary Prtry : Address type proprietary information.</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd", GetType(AddressType2Code)), _
         System.Xml.Serialization.XmlElementAttribute("Prtry", GetType(GenericIdentification30))> _
        Public Property Item() As Object
            Get
                Return _item
            End Get
            Set(ByVal value As Object)
                ' Any other type is rejected only at serialization, with
                ' InvalidOperationException.
                _item = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(AddressType3Choice))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    '''Generic Identification </para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class GenericIdentification30
        ''' <summary>
        ''' Proprietary identifier of exactly four letters or digits.
        ''' </summary>
        Private _id As String
        Private _issr As String
        ''' <summary>
        ''' Optional scheme name of 1 to 35 characters.
        ''' </summary>
        Private _schmeNm As String
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Identification Id : Proprietary information</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[a-zA-Z0-9]{4}"), _
         System.ComponentModel.DataAnnotations.Required()> _
        Public Property Id() As String
            Get
                ' The pattern needs exactly four ASCII letters or digits: AB12 passes, while AB1
                ' and AB123 fail. Required also rejects an empty string, which the pattern alone
                ' would let through.
                Return _id
            End Get
            Set(ByVal value As String)
                _id = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Issuer Issr : Entity that assigns the identification</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1), _
         System.ComponentModel.DataAnnotations.Required()> _
        Public Property Issr() As String
            Get
                ' Required and 1 to 35 characters, so this identification is invalid without an
                ' issuer.
                Return _issr
            End Get
            Set(ByVal value As String)
                _issr = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Scheme Name
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property SchmeNm() As String
            Get
                Return _schmeNm
            End Get
            Set(ByVal value As String)
                _schmeNm = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' Separate cache for GenericIdentification30 used on its own.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(GenericIdentification30))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Party Identification</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class Party38Choice
        ''' <summary>
        ''' OrganisationIdentification29 is written as OrgId and PersonIdentification13 as PrvtId.
        ''' </summary>
        Private _item As Object
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Organisation identification : Unique and unambiguous way to identify an organisation
        '''. Organisation Id : Unique and unambiguous way to identify an organisation
        '''. Private Identification Prvt Id : Unique and unambiguous identification of a person, eg, passport.
        '''. Private Identification : Unique and unambiquous identificaiton of a person, e.g., passport.</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("OrgId", GetType(OrganisationIdentification29)), _
         System.Xml.Serialization.XmlElementAttribute("PrvtId", GetType(PersonIdentification13))> _
        Public Property Item() As Object
            Get
                Return _item
            End Get
            Set(ByVal value As Object)
                ' Assigning a new item switches the choice completely; nothing from the previous
                ' alternative remains.
                _item = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(Party38Choice))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    '''Organisation Identification</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class OrganisationIdentification29
        ''' <summary>
        ''' BIC: 8 or 11 uppercase letters or digits, where positions 5 and 6 must be letters.
        ''' </summary>
        Private _anyBIC As String
        ''' <summary>
        ''' LEI: 20 characters ending in two digits.
        ''' </summary>
        Private _lEI As String
        ''' <summary>
        ''' Other identifications, written as repeated Othr elements.
        ''' </summary>
        Private _othr As List(Of GenericOrganisationIdentification1)
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Any BIC .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z0-9]{4,4}[A-Z]{2,2}[A-Z0-9]{2,2}([A-Z0-9]{3,3}){0,1}")> _
        Public Property AnyBIC() As String
            Get
                ' AAAABBCC passes with 8 characters and AAAABBCC123 with 11. Lengths of 9 or 10
                ' fail because the optional tail is exactly three characters, AAAA12CC fails
                ' because positions 5 and 6 must be letters, and lowercase input fails too.
                Return _anyBIC
            End Get
            Set(ByVal value As String)
                _anyBIC = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. LEI .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z0-9]{18,18}[0-9]{2,2}")> _
        Public Property LEI() As String
            Get
                ' The first 18 characters may be uppercase letters or digits, and the last two
                ' must be digits. A value ending in a letter, or of any length other than 20,
                ' fails; Nothing passes.
                Return _lEI
            End Get
            Set(ByVal value As String)
                _lEI = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Other .
        '''</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Othr")> _
        Public Property Othr() As List(Of GenericOrganisationIdentification1)
            Get
                Return _othr
            End Get
            Set(ByVal value As List(Of GenericOrganisationIdentification1))
                _othr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(OrganisationIdentification29))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Generic Organisation Identification</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Class GenericOrganisationIdentification1
        ''' <summary>
        ''' Required identifier of 1 to 35 characters.
        ''' </summary>
        Private _id As String
        ''' <summary>
        ''' Optional scheme name choice; Nothing leaves out SchmeNm.
        ''' </summary>
        Private _schmeNm As OrganisationIdentificationSchemeName1Choice
        Private _issr As String
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Identification Id : Unique and unambiguous identification of an organisation
        '''. Identification : Unique and unambiguous identification of an organisation</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1), _
         System.ComponentModel.DataAnnotations.Required()> _
        Public Property Id() As String
            Get
                ' An empty string fails Required and the minimum length, while a 36-character
                ' string fails only the two maximum-length rules.
                Return _id
            End Get
            Set(ByVal value As String)
                _id = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Scheme Name .
        '''</para>
        ''' </summary>
        Public Property SchmeNm() As OrganisationIdentificationSchemeName1Choice
            Get
                Return _schmeNm
            End Get
            Set(ByVal value As OrganisationIdentificationSchemeName1Choice)
                _schmeNm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Issuer .
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
         System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
         System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Issr() As String
            Get
                Return _issr
            End Get
            Set(ByVal value As String)
                _issr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    ' Cache for GenericOrganisationIdentification1. Like the other classes here,
                    ' it builds on first read and then returns the same instance.
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(GenericOrganisationIdentification1))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

End Namespace
