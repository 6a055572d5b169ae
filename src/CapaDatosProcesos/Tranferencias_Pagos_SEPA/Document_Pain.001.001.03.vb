Imports System.Xml.Serialization
Imports System.ComponentModel.DataAnnotations

Namespace Tranferencias_Pagos_SEPA
    ''' <summary>
    ''' <para>
    ''' Branch Data : Information that locates and identifies a specific branch of a financial institution.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class BranchData2
        ''' <summary>
        ''' Holds one branch of a bank. Every String here may stay Nothing, and a Nothing member is
        ''' left out of the XML, while an empty string is still written as an empty element. The
        ''' length attributes only take effect when the object is checked with the DataAnnotations
        ''' Validator. XmlSerializer ignores them and writes the text as given.
        ''' </summary>
        Private _id As String
        Private _nm As String
        Private _pstlAdr As PostalAddress6
        ''' <summary>
        ''' One serializer per class, kept in a shared field and built the first time Serializer is
        ''' read, so every BranchData2 instance uses the same one.
        ''' </summary>
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Identification : Identification as assigned by an institution, using an identification scheme
        ''' </para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
            System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
            System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property Id() As String
            Get
                ' When present, Id must be 1 to 35 characters. "" fails validation, but Nothing
                ' passes because the length attributes skip Nothing.
                Return _id
            End Get
            Set(ByVal value As String)
                _id = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Name . Name by which a party is known and which is usually used to identify that party
        '''. Summary : Name (trading name) of the bank, branch of a financial institution
        ''' </para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
            System.ComponentModel.DataAnnotations.MaxLengthAttribute(140), _
            System.ComponentModel.DataAnnotations.StringLengthAttribute(140, MinimumLength:=1)> _
        Public Property Nm() As String
            Get
                ' The limit is 1 to 140 characters, twice the 70 allowed for CashAccount16.Nm, so
                ' a name can fit here and still fail there.
                Return _nm
            End Get
            Set(ByVal value As String)
                _nm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Address : Information that locates and identifies a specific address, as defined by postal services
        ''' </para>
        ''' </summary>
        Public Property PstlAdr() As PostalAddress6
            Get
                Return _pstlAdr
            End Get
            Set(ByVal value As PostalAddress6)
                _pstlAdr = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                ' Later reads return the instance built here, and nothing resets the field.
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(BranchData2))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Cash Account : Information that identifies an account.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class CashAccount16
        ''' <summary>
        ''' Account record used in PaymentInstructionInformation3 for the debtor account, the debtor
        ''' agent account and the charges account.
        ''' </summary>
        Private _id As AccountIdentification4Choice
        Private _tp As CashAccountType2
        Private _ccy As String
        Private _nm As String
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Identification . Identification of an account : Information that locates and identifies a specific account as
        '''  assigned by the account servicing institution
        '''</para>
        ''' </summary>
        Public Property Id() As AccountIdentification4Choice
            Get
                ' Id is an AccountIdentification4Choice, so the account is written either as IBAN
                ' or as Othr, never both.
                Return _id
            End Get
            Set(ByVal value As AccountIdentification4Choice)
                _id = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Type : Nature or use of the account
        '''. AccountType : Specifies the nature, or use of the account in a coded form
        '''</para>
        ''' </summary>
        Public Property Tp() As CashAccountType2
            Get
                Return _tp
            End Get
            Set(ByVal value As CashAccountType2)
                _tp = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Currency Specifies the currency of the account. : Identification of the currency in which the account is
        '''  held. Usage: ISO 4217 Currency Code is used to specify a code for currency
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[A-Z]{3,3}")> _
        Public Property Ccy() As String
            Get
                ' The pattern must match the whole value: exactly three capital letters, e.g.
                ' "EUR". "eur" or "EURO" fail. Nothing and "" pass, because the regular expression
                ' check skips empty values.
                Return _ccy
            End Get
            Set(ByVal value As String)
                _ccy = value
            End Set
        End Property

        ''' <summary>
        ''' <para> Name as defined by the account servicing institution </para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
            System.ComponentModel.DataAnnotations.MaxLengthAttribute(70), _
            System.ComponentModel.DataAnnotations.StringLengthAttribute(70, MinimumLength:=1)> _
        Public Property Nm() As String
            Get
                ' The limit is 1 to 70 characters. A longer name fails validation but is still
                ' serialized if nobody validates.
                Return _nm
            End Get
            Set(ByVal value As String)
                _nm = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(CashAccount16))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Account Identification : Identification of an account by IBAN or by another identifier.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class AccountIdentification4Choice
        ''' <summary>
        ''' Item is typed Object because its runtime type picks the element. A String is written as
        ''' &lt;IBAN&gt; and a GenericAccountIdentification1 as &lt;Othr&gt;. Any other type makes
        ''' serialization throw InvalidOperationException, and Nothing writes neither element.
        ''' </summary>
        Private _item As Object
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. IBAN : Identification of an account using an IBAN
        '''</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IBAN", GetType(String)), _
         System.Xml.Serialization.XmlElementAttribute("Othr", GetType(GenericAccountIdentification1))> _
        Public Property Item() As Object
            Get
                ' No length or pattern rule is attached to the IBAN text here, so the string is
                ' written as stored, apart from XML escaping.
                Return _item
            End Get
            Set(ByVal value As Object)
                _item = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(AccountIdentification4Choice))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Generic Account Identification : Identification of an account by another identifier.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class GenericAccountIdentification1
        ''' <summary>
        ''' Used under &lt;Othr&gt; when the account is not given by IBAN. Id allows 1 to 34
        ''' characters, one fewer than Issr.
        ''' </summary>
        Private _id As String
        Private _schmeNm As AccountSchemeName1Choice
        Private _issr As String
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Identification : Identification assigned by an institution, using an identification scheme
        '''  Length : 1-34
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
            System.ComponentModel.DataAnnotations.MaxLengthAttribute(34), _
            System.ComponentModel.DataAnnotations.StringLengthAttribute(34, MinimumLength:=1)> _
        Public Property Id() As String
            Get
                Return _id
            End Get
            Set(ByVal value As String)
                _id = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Scheme Name : Name of the identification scheme
        ''' </para>
        ''' </summary>
        Public Property SchmeNm() As AccountSchemeName1Choice
            Get
                Return _schmeNm
            End Get
            Set(ByVal value As AccountSchemeName1Choice)
                _schmeNm = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Issuer : Entity that assigns the identification
        '''  Length : 1-35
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
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(GenericAccountIdentification1))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Account Scheme Name : Name of the identification scheme, as a code or in free text.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class AccountSchemeName1Choice
        ''' <summary>
        ''' Cd and Prtry are both strings, so the runtime type cannot pick the element, and
        ''' ItemElementName decides instead.
        ''' </summary>
        Private _item As String
        ''' <summary>
        ''' This property is marked XmlIgnore and is never written itself. On writing it chooses
        ''' between &lt;Cd&gt; and &lt;Prtry&gt;, and on reading the serializer sets it from the
        ''' element it found. Set it together with Item, otherwise it keeps the enum's default value
        ''' and Item is written under that name.
        ''' </summary>
        Private _itemElementName As ItemChoiceType7
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Code : Name of the identification scheme, in a code form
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
                _item = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType7
            Get
                Return _itemElementName
            End Get
            Set(ByVal value As ItemChoiceType7)
                _itemElementName = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(AccountSchemeName1Choice))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Cash Account Type : Nature or use of the account, as a code or in free text.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class CashAccountType2
        ''' <summary>
        ''' Cd takes a CashAccountType4Code value and Prtry free text, and the runtime type of Item
        ''' picks which one is written. An Integer holding the code's number is not the enum type
        ''' and makes serialization throw.
        ''' </summary>
        Private _item As Object
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Code Cd : Nature or use of the account, as a code
        '''. AccountType : Specifies the nature, or use of the account in a coded form
        '''</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd", GetType(CashAccountType4Code)), _
         System.Xml.Serialization.XmlElementAttribute("Prtry", GetType(String))> _
        Public Property Item() As Object
            Get
                Return _item
            End Get
            Set(ByVal value As Object)
                _item = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(CashAccountType2))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' <para>
    ''' Payment Instruction Information : Set of characteristics that apply to the debit side of the payment transactions.</para>
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Class PaymentInstructionInformation3
        ''' <summary>
        ''' One payment block: a single debtor, debtor account and execution date shared by every
        ''' entry in CdtTrfTxInf. The serializer emits elements following the property order of this
        ''' class, so moving a property moves its element in the output.
        ''' </summary>
        Private _pmtInfId As String
        ''' <summary>
        ''' PmtMtd is an enum value type and is always written. Left unset, it goes out as the
        ''' enum's zero member.
        ''' </summary>
        Private _pmtMtd As PaymentMethod3Code
        ''' <summary>
        ''' A plain Boolean with no Specified companion is always written, so the default False
        ''' appears as &lt;BtchBookg&gt;false&lt;/BtchBookg&gt; instead of being left out.
        ''' </summary>
        Private _btchBookg As Boolean
        ''' <summary>
        ''' The count is kept as text. The whole value must be 1 to 15 digits, with no sign, spaces
        ''' or separators, e.g. "3" for three transactions. Nothing here derives it from
        ''' CdtTrfTxInf.
        ''' </summary>
        Private _nbOfTxs As String
        ''' <summary>
        ''' The sum of the transaction amounts, e.g. 100.50 + 20.25 = 120.75, which Decimal holds
        ''' exactly. Being a value type it is always written, so an unset sum goes out as 0.
        ''' </summary>
        Private _ctrlSum As Decimal
        Private _pmtTpInf As PaymentTypeInformation19
        ''' <summary>
        ''' The date data type writes only YYYY-MM-DD, so any time of day is dropped, and reading
        ''' back gives midnight. An unset value is written as 0001-01-01.
        ''' </summary>
        Private _reqdExctnDt As Date
        Private _poolgAdjstmntDt As Date
        Private _dbtr As PartyIdentification32
        Private _dbtrAcct As CashAccount16
        Private _dbtrAgt As BranchAndFinancialInstitutionIdentification4
        Private _dbtrAgtAcct As CashAccount16
        Private _ultmtDbtr As PartyIdentification32
        ''' <summary>
        ''' ChrgBr is an enum value type and is always written. Left unset, it goes out as the
        ''' enum's zero member.
        ''' </summary>
        Private _chrgBr As ChargeBearerType1Code
        Private _chrgsAcct As CashAccount16
        Private _chrgsAcctAgt As BranchAndFinancialInstitutionIdentification4
        ''' <summary>
        ''' Each list entry becomes its own &lt;CdtTrfTxInf&gt; element directly inside the block,
        ''' with no wrapping element. Required only rejects Nothing, so an empty list passes
        ''' validation and writes no transactions.
        ''' </summary>
        Private _cdtTrfTxInf As List(Of CreditTransferTransactionInformation10)
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' <para>
        '''. Payment Information Identification
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.MinLengthAttribute(1), _
        System.ComponentModel.DataAnnotations.MaxLengthAttribute(35), _
        System.ComponentModel.DataAnnotations.StringLengthAttribute(35, MinimumLength:=1)> _
        Public Property PmtInfId() As String
            Get
                Return _pmtInfId
            End Get
            Set(ByVal value As String)
                _pmtInfId = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Payment Method : Identifies the underlying payment instrument
        '''</para>
        ''' </summary>
        Public Property PmtMtd() As PaymentMethod3Code
            Get
                Return _pmtMtd
            End Get
            Set(ByVal value As PaymentMethod3Code)
                _pmtMtd = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Batch Booking . Usage: 
        '''. The account servicing institution can book the debit entry either as a single "batch" book-ing or as single bookings
        '''</para>
        ''' </summary>
        Public Property BtchBookg() As Boolean
            Get
                Return _btchBookg
            End Get
            Set(ByVal value As Boolean)
                _btchBookg = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Number Of Transactions . 1 to 15 digits
        '''.Total number of individual transactions contained in the message..
        '''.Summary total number of transactions contained in group
        '''</para>
        ''' </summary>
        <System.ComponentModel.DataAnnotations.RegularExpressionAttribute("[0-9]{1,15}")> _
        Public Property NbOfTxs() As String
            Get
                Return _nbOfTxs
            End Get
            Set(ByVal value As String)
                _nbOfTxs = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Control Sum . usage :  Control sum of the Amount tags for all credit transfer transactions in the message.
        '''. Total of all individual amounts included in the message, irrespective of currencies
        '''</para>
        ''' </summary>
        Public Property CtrlSum() As Decimal
            Get
                Return _ctrlSum
            End Get
            Set(ByVal value As Decimal)
                _ctrlSum = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Payment Type Information
        ''' </para>
        ''' </summary>
        Public Property PmtTpInf() As PaymentTypeInformation19
            Get
                Return _pmtTpInf
            End Get
            Set(ByVal value As PaymentTypeInformation19)
                _pmtTpInf = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Requested Execution Date . Usage: 
        '''. It is the date at which the debtor's account is to be debited.
        '''</para>
        ''' <para>
        '''Format is ISODate i.e. YYYY-MM-DD
        '''</para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property ReqdExctnDt() As Date
            Get
                Return _reqdExctnDt
            End Get
            Set(ByVal value As Date)
                _reqdExctnDt = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Debtor
        ''' </para>
        ''' </summary>
        Public Property Dbtr() As PartyIdentification32
            Get
                Return _dbtr
            End Get
            Set(ByVal value As PartyIdentification32)
                _dbtr = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Debtor Account
        ''' </para>
        ''' </summary>
        Public Property DbtrAcct() As CashAccount16
            Get
                Return _dbtrAcct
            End Get
            Set(ByVal value As CashAccount16)
                _dbtrAcct = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Debtor Agent
        ''' </para>
        ''' </summary>
        Public Property DbtrAgt() As BranchAndFinancialInstitutionIdentification4
            Get
                Return _dbtrAgt
            End Get
            Set(ByVal value As BranchAndFinancialInstitutionIdentification4)
                _dbtrAgt = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Debtor Agent Account
        ''' </para>
        ''' </summary>
        Public Property DbtrAgtAcct() As CashAccount16
            Get
                Return _dbtrAgtAcct
            End Get
            Set(ByVal value As CashAccount16)
                _dbtrAgtAcct = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Ultimate Debtor
        ''' </para>
        ''' </summary>
        Public Property UltmtDbtr() As PartyIdentification32
            Get
                Return _ultmtDbtr
            End Get
            Set(ByVal value As PartyIdentification32)
                _ultmtDbtr = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Charge Bearer
        '''</para>
        ''' </summary>
        Public Property ChrgBr() As ChargeBearerType1Code
            Get
                Return _chrgBr
            End Get
            Set(ByVal value As ChargeBearerType1Code)
                _chrgBr = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Charges Account . An account specified for settling charges.
        ''' </para>
        ''' </summary>
        Public Property ChrgsAcct() As CashAccount16
            Get
                Return _chrgsAcct
            End Get
            Set(ByVal value As CashAccount16)
                _chrgsAcct = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Charges Account Agent
        ''' </para>
        ''' </summary>
        Public Property ChrgsAcctAgt() As BranchAndFinancialInstitutionIdentification4
            Get
                Return _chrgsAcctAgt
            End Get
            Set(ByVal value As BranchAndFinancialInstitutionIdentification4)
                _chrgsAcctAgt = value
            End Set
        End Property

        ''' <summary>
        ''' <para>
        '''. Credit Transfer Transaction Information
        ''' </para>
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("CdtTrfTxInf"), _
         System.ComponentModel.DataAnnotations.RequiredAttribute()> _
        Public Property CdtTrfTxInf() As List(Of CreditTransferTransactionInformation10)
            Get
                Return _cdtTrfTxInf
            End Get
            Set(ByVal value As List(Of CreditTransferTransactionInformation10))
                _cdtTrfTxInf = value
            End Set
        End Property

        Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
            Get
                If _serializerXml Is Nothing Then
                    _serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(PaymentInstructionInformation3))

                End If
                Return _serializerXml
            End Get
        End Property
    End Class
End Namespace
