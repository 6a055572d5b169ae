' Defines classes that XmlSerializer maps to and from XML elements in the ISO 20022
' pain.001.001.09 namespace. They cover remittance data, referred documents and their lines,
' discount, tax and adjustment amounts, remittance locations, tax and regulatory reporting blocks,
' and creditor-agent instructions. Objects nest through properties: RemittanceInformation16 holds
' free-text lines and StructuredRemittanceInformation16 blocks, which list
' ReferredDocumentInformation7 entries whose DocumentLineInformation1 lines carry identifiers and
' a RemittanceAmount3 with discount, tax and adjustment lists. Code-or-proprietary choices hold
' one Item plus a selector that decides which element name is written. The DataAnnotations
' attributes are ignored by XmlSerializer and only take effect when an object is passed to the
' DataAnnotations Validator.
Option Explicit On
Option Strict On

Imports System.ComponentModel.DataAnnotations
Imports System.Xml
Imports System.Xml.Serialization

Namespace Transferencias_PagosSEPA

    ''' <summary>
    ''' Pairs an optional Tp choice with a required Amt. When a reference-typed property such as Tp
    ''' is Nothing, XmlSerializer omits its element instead of writing an empty one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class DiscountAmountAndType1

        Private _tp As DiscountAmountType1Choice

        Private _amt As ActiveOrHistoricCurrencyAndAmount

        Public Property Tp() As DiscountAmountType1Choice
            Get
                Return _tp
            End Get
            Set(ByVal value As DiscountAmountType1Choice)
                _tp = value
            End Set
        End Property

        ''' <summary>
        ''' Required makes Validator reject an instance whose Amt is Nothing. XmlSerializer ignores
        ''' the attribute, so such an instance is still written, just without an Amt element.
        ''' </summary>
        <[Required]()>
        Public Property Amt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _amt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _amt = value
            End Set
        End Property

        ''' <summary>
        ''' Shared across all instances of this class. It starts as Nothing and is filled the first
        ''' time Serializer is read.
        ''' </summary>
        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' If returns the stored serializer when one exists and builds one for this exact
                ' type only when the field is still Nothing. Later reads therefore reuse the
                ' instance created on the first read rather than paying the XmlSerializer
                ' construction cost again.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(DiscountAmountAndType1)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds a single string that appears in the XML under either a Cd or a Prtry element, never
    ''' both. ItemElementName chooses which one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class DiscountAmountType1Choice

        Private _item As String

        Private _itemElementName As ItemChoiceType13

        ''' <summary>
        ''' XmlChoiceIdentifier ties the two XmlElement names to the ItemElementName member. On
        ''' write, the serializer reads ItemElementName to pick the element that wraps Item. On
        ''' read, it sets ItemElementName from the element it found. The members of ItemChoiceType13
        ''' must carry the names Cd and Prtry for this lookup to resolve.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd")> _
        <System.Xml.Serialization.XmlElementAttribute("Prtry")> _
        <System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return _item
            End Get
            Set(ByVal value As String)
                _item = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the selector itself out of the XML; its only job is to name the element
        ''' carrying Item. If Item is assigned but this is not, the element name comes from the
        ''' enum's zero value. For example, a selector mapped to Prtry with Item "X1" writes a
        ''' single Prtry element containing X1.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType13
            Get
                Return _itemElementName
            End Get
            Set(ByVal value As ItemChoiceType13)
                _itemElementName = value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' First read builds and stores the serializer for DiscountAmountType1Choice; every
                ' later read returns that stored instance.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(DiscountAmountType1Choice)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Has the same shape as DiscountAmountAndType1, but with a tax choice: an optional Tp and a
    ''' required Amt, each written as a child element only when it is not Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class TaxAmountAndType1

        Private _tp As TaxAmountType1Choice

        Private _amt As ActiveOrHistoricCurrencyAndAmount

        Public Property Tp() As TaxAmountType1Choice
            Get
                Return _tp
            End Get
            Set(ByVal value As TaxAmountType1Choice)
                _tp = value
            End Set
        End Property

        ''' <summary>
        ''' Only the Validator enforces this. An instance with Amt = Nothing still serializes and
        ''' simply lacks the Amt element.
        ''' </summary>
        <[Required]()>
        Public Property Amt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _amt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _amt = value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' Lazily creates the TaxAmountAndType1 serializer once and reuses it on later
                ' reads.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(TaxAmountAndType1)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Uses the same one-string choice pattern as DiscountAmountType1Choice, with ItemChoiceType14
    ''' as the selector type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class TaxAmountType1Choice

        Private _item As String

        Private _itemElementName As ItemChoiceType14

        ''' <summary>
        ''' The serializer looks up ItemElementName to decide whether Item is written as Cd or
        ''' Prtry, and sets it back on read. ItemChoiceType14 needs members named after both
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd")> _
        <System.Xml.Serialization.XmlElementAttribute("Prtry")> _
        <System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return _item
            End Get
            Set(ByVal value As String)
                _item = value
            End Set
        End Property

        ''' <summary>
        ''' Kept out of the XML by XmlIgnore. Assign it together with Item, or the enum's zero value
        ''' decides the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType14
            Get
                Return _itemElementName
            End Get
            Set(ByVal value As ItemChoiceType14)
                _itemElementName = value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(TaxAmountType1Choice)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Describes one adjustment applied to a document: a required Amt, a CdtDbtInd, and optional
    ''' Rsn and AddtlInf texts.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class DocumentAdjustment1
        Private _amt As ActiveOrHistoricCurrencyAndAmount

        Private _cdtDbtInd As CreditDebitCode

        Private _rsn As String

        Private _addtlInf As String

        ''' <summary>
        ''' A Nothing Amt fails validation but not serialization.
        ''' </summary>
        <[Required]()>
        Public Property Amt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _amt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                ' Value and value are the same identifier, because VB names are case-insensitive;
                ' the same holds in the other setters that use Value.
                _amt = Value
            End Set
        End Property

        Public Property CdtDbtInd() As CreditDebitCode
            Get
                Return _cdtDbtInd
            End Get
            Set(ByVal value As CreditDebitCode)
                _cdtDbtInd = Value
            End Set
        End Property

        ''' <summary>
        ''' The three length attributes agree on 1 to 4 characters. "ABCDE" fails MaxLength and
        ''' StringLength, "" fails MinLength and StringLength, and Nothing passes all three, so Rsn
        ''' stays optional.
        ''' </summary>
        <MinLength(1), MaxLength(4), StringLength(4, MinimumLength:=1)>
        Public Property Rsn() As String
            Get
                Return _rsn
            End Get
            Set(ByVal value As String)
                _rsn = value
            End Set
        End Property

        ''' <summary>
        ''' Bounded to 1..140 characters. String.Length counts UTF-16 code units, so a character
        ''' outside the Basic Multilingual Plane uses two of the 140.
        ''' </summary>
        <MinLength(1), MaxLength(140), StringLength(140, MinimumLength:=1)>
        Public Property AddtlInf() As String
            Get
                Return _addtlInf
            End Get
            Set(ByVal value As String)
                _addtlInf = value
            End Set
        End Property


        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' Builds the DocumentAdjustment1 serializer on first use and hands back the same
                ' one afterwards.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(DocumentAdjustment1)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Groups the amounts of one document or line. Every member is optional, and the three lists
    ''' may hold any number of entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class RemittanceAmount3
        Private _duePyblAmt As ActiveOrHistoricCurrencyAndAmount

        Private _dscntApldAmt As List(Of DiscountAmountAndType1)

        Private _cdtNoteAmt As ActiveOrHistoricCurrencyAndAmount

        Private _taxAmt As List(Of TaxAmountAndType1)

        Private _adjstmntAmtAndRsn As List(Of DocumentAdjustment1)

        Private _rmtdAmt As ActiveOrHistoricCurrencyAndAmount

        Public Property DuePyblAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _duePyblAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _duePyblAmt = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on a List writes each entry as a sibling DscntApldAmt element directly inside
        ''' this object, with no wrapping element. A list of three discounts yields three
        ''' consecutive DscntApldAmt elements; a Nothing or empty list yields none.
        ''' </summary>
        <XmlElement("DscntApldAmt")>
        Public Property DscntApldAmt() As List(Of DiscountAmountAndType1)
            Get
                Return _dscntApldAmt
            End Get
            Set(ByVal value As List(Of DiscountAmountAndType1))
                _dscntApldAmt = value
            End Set
        End Property

        Public Property CdtNoteAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _cdtNoteAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _cdtNoteAmt = value
            End Set
        End Property

        ''' <summary>
        ''' Each TaxAmountAndType1 becomes its own TaxAmt element at this level. Entries are written
        ''' in list order, and on read they are appended in document order.
        ''' </summary>
        <XmlElement("TaxAmt")>
        Public Property TaxAmt() As List(Of TaxAmountAndType1)
            Get
                Return _taxAmt
            End Get
            Set(ByVal value As List(Of TaxAmountAndType1))
                _taxAmt = value
            End Set
        End Property

        ''' <summary>
        ''' Each entry is written as an AdjstmntAmtAndRsn element with no wrapper. The Required on
        ''' DocumentAdjustment1.Amt is not checked for the entries unless the caller validates each
        ''' entry itself, because the Validator does not descend into list items.
        ''' </summary>
        <XmlElement("AdjstmntAmtAndRsn")>
        Public Property AdjstmntAmtAndRsn() As List(Of DocumentAdjustment1)
            Get
                Return _adjstmntAmtAndRsn
            End Get
            Set(ByVal value As List(Of DocumentAdjustment1))
                _adjstmntAmtAndRsn = value
            End Set
        End Property

        Public Property RmtdAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _rmtdAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _rmtdAmt = value
            End Set
        End Property


        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' The RemittanceAmount3 serializer is created on the first read of this property
                ' and cached in the shared field.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(RemittanceAmount3)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Uses the same string choice pattern as the other Cd/Prtry classes, with ItemChoiceType12 as
    ''' its selector.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class DocumentLineType1Choice

        Private _item As String

        Private _itemElementName As ItemChoiceType12

        ''' <summary>
        ''' The element name for Item is taken from ItemElementName on write and stored there on
        ''' read; ItemChoiceType12 has to provide members named Cd and Prtry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd")> _
        <System.Xml.Serialization.XmlElementAttribute("Prtry")> _
        <System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return _item
            End Get
            Set(ByVal value As String)
                _item = value
            End Set
        End Property

        ''' <summary>
        ''' Not serialized. It must be set alongside Item, otherwise the enum's zero value picks the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType12
            Get
                Return _itemElementName
            End Get
            Set(ByVal value As ItemChoiceType12)
                _itemElementName = value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(DocumentLineType1Choice)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a required choice value with an optional issuer text of 1..35 characters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class DocumentLineType1
        Private _cdOrPrtry As DocumentLineType1Choice

        Private _issr As String

        ''' <summary>
        ''' Validation fails when CdOrPrtry is Nothing. Validator only checks that the reference is
        ''' set; it does not validate the choice object's own contents.
        ''' </summary>
        <[Required]()>
        Public Property CdOrPrtry() As DocumentLineType1Choice
            Get
                Return _cdOrPrtry
            End Get
            Set(ByVal value As DocumentLineType1Choice)
                _cdOrPrtry = Value
            End Set
        End Property


        ''' <summary>
        ''' Nothing passes, "" fails, and a 36-character string fails.
        ''' </summary>
        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Issr() As String
            Get
                Return _issr
            End Get
            Set(ByVal value As String)
                _issr = Value
            End Set
        End Property


        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(DocumentLineType1)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Identifies one line of a document, through an optional Tp, an Nb text of 1..35 characters
    ''' and a RltdDt date.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class DocumentLineIdentification1
        Private _tp As DocumentLineType1

        Private _nb As String

        Private _rltdDt As Date

        Public Property Tp() As DocumentLineType1
            Get
                Return _tp
            End Get
            Set(ByVal value As DocumentLineType1)
                _tp = value
            End Set
        End Property

        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Nb() As String
            Get
                Return _nb
            End Get
            Set(ByVal value As String)
                _nb = value
            End Set
        End Property

        ''' <summary>
        ''' DataType "date" writes only the yyyy-MM-dd part and drops any time of day. Because Date
        ''' is a value type and there is no Specified companion, RltdDt is always written, as
        ''' 0001-01-01 when never assigned.
        ''' </summary>
        <XmlElement(DataType:="date")>
        Public Property RltdDt() As Date
            Get
                Return _rltdDt
            End Get
            Set(ByVal value As Date)
                _rltdDt = value
            End Set
        End Property


        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' Created once per class on first access, then reused.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(DocumentLineIdentification1)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One line of a referred document: a required list of identifiers, an optional description and
    ''' an optional amount block.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class DocumentLineInformation1
        Private _id As List(Of DocumentLineIdentification1)

        Private _desc As String

        Private _amt As RemittanceAmount3

        ''' <summary>
        ''' Required rejects only a Nothing list. An empty List passes validation, yet it writes no
        ''' Id element at all; each present entry becomes its own Id element.
        ''' </summary>
        <XmlElement("Id")>
        <[Required]()>
        Public Property Id() As List(Of DocumentLineIdentification1)
            Get
                Return _id
            End Get
            Set(ByVal value As List(Of DocumentLineIdentification1))
                _id = Value
            End Set
        End Property

        ''' <summary>
        ''' Description limited to 1..2048 characters when validated; Nothing is allowed.
        ''' </summary>
        <MinLength(1), MaxLength(2048), StringLength(2048, MinimumLength:=1)>
        Public Property Desc() As String
            Get
                Return _desc
            End Get
            Set(ByVal value As String)
                _desc = Value
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits the Amt element; when set, the RemittanceAmount3 nests its amount lists
        ''' inside this element.
        ''' </summary>
        Public Property Amt() As RemittanceAmount3
            Get
                Return _amt
            End Get
            Set(ByVal value As RemittanceAmount3)
                _amt = value
            End Set
        End Property


        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(DocumentLineInformation1)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Unlike the string choices, this class has no selector member: the runtime type of Item
    ''' decides which element is used.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class ReferredDocumentType3Choice
        Private _item As Object

        ''' <summary>
        ''' A DocumentType6Code value is written as Cd and a String as Prtry; on read, Item receives
        ''' a DocumentType6Code from Cd or a String from Prtry. A value of any other type matches
        ''' neither mapping, and the serializer refuses to write it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd", GetType(DocumentType6Code))> _
        <System.Xml.Serialization.XmlElementAttribute("Prtry", GetType(String))> _
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set(ByVal value As Object)
                Me._item = value
            End Set
        End Property


        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' Builds the ReferredDocumentType3Choice serializer lazily and keeps it for reuse.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(ReferredDocumentType3Choice)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Wraps the type-driven choice above with an optional issuer of 1..35 characters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class ReferredDocumentType4
        Private _cdOrPrtry As ReferredDocumentType3Choice

        Private _issr As String

        ''' <summary>
        ''' Required on the wrapper only; whether Item inside it is set is not checked by this
        ''' attribute.
        ''' </summary>
        <[Required]()>
        Public Property CdOrPrtry() As ReferredDocumentType3Choice
            Get
                Return _cdOrPrtry
            End Get
            Set(ByVal value As ReferredDocumentType3Choice)
                _cdOrPrtry = Value
            End Set
        End Property


        ''' <summary>
        ''' Same 1..35 rule as DocumentLineType1.Issr; Nothing passes.
        ''' </summary>
        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Issr() As String
            Get
                Return _issr
            End Get
            Set(ByVal value As String)
                _issr = Value
            End Set
        End Property


        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(ReferredDocumentType4)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One referred document: its Tp, Nb and RltdDt, plus any number of document lines.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class ReferredDocumentInformation7

        Private _tp As ReferredDocumentType4

        Private _nb As String

        Private _rltdDt As Date

        Private _lineDtls As List(Of DocumentLineInformation1)

        Public Property Tp() As ReferredDocumentType4
            Get
                Return _tp
            End Get
            Set(ByVal value As ReferredDocumentType4)
                _tp = Value
            End Set
        End Property


        ''' <summary>
        ''' Nb is bounded to 1..35 characters; an empty string fails both MinLength and
        ''' StringLength.
        ''' </summary>
        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Nb() As String
            Get
                Return _nb
            End Get
            Set(ByVal value As String)
                _nb = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a date-only value and emitted even when unset, in which case it appears as
        ''' 0001-01-01.
        ''' </summary>
        <XmlElement(DataType:="date")>
        Public Property RltdDt() As Date
            Get
                Return _rltdDt
            End Get
            Set(ByVal value As Date)
                _rltdDt = Value
            End Set
        End Property

        ''' <summary>
        ''' Flattened list: every DocumentLineInformation1 becomes a LineDtls sibling inside this
        ''' element, in list order.
        ''' </summary>
        <XmlElement("LineDtls")>
        Public Property LineDtls() As List(Of DocumentLineInformation1)
            Get
                Return _lineDtls
            End Get
            Set(ByVal value As List(Of DocumentLineInformation1))
                _lineDtls = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(ReferredDocumentInformation7)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A structured remittance block. It holds lists of referred documents and of additional text
    ''' lines, and single optional amount, creditor reference, party, tax and garnishment members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class StructuredRemittanceInformation16
        Private _rfrdDocInf As List(Of ReferredDocumentInformation7)

        Private _rfrdDocAmt As RemittanceAmount2

        Private _cdtrRefInf As CreditorReferenceInformation2

        Private _invcr As PartyIdentification135

        Private _invcee As PartyIdentification135

        Private _taxRmt As TaxInformation7

        Private _grnshmtRmt As Garnishment3

        Private _addtlRmtInf As List(Of String)

        ''' <summary>
        ''' Each entry becomes a separate RfrdDocInf element; a Nothing list writes nothing.
        ''' </summary>
        <XmlElement("RfrdDocInf")>
        Public Property RfrdDocInf() As List(Of ReferredDocumentInformation7)
            Get
                Return _rfrdDocInf
            End Get
            Set(ByVal value As List(Of ReferredDocumentInformation7))
                _rfrdDocInf = Value
            End Set
        End Property


        Public Property RfrdDocAmt() As RemittanceAmount2
            Get
                Return _rfrdDocAmt
            End Get
            Set(ByVal value As RemittanceAmount2)
                _rfrdDocAmt = Value
            End Set
        End Property

        Public Property CdtrRefInf() As CreditorReferenceInformation2
            Get
                Return _cdtrRefInf
            End Get
            Set(ByVal value As CreditorReferenceInformation2)
                _cdtrRefInf = Value
            End Set
        End Property

        ''' <summary>
        ''' Invcr and Invcee share the PartyIdentification135 type but are written under their own
        ''' element names.
        ''' </summary>
        Public Property Invcr() As PartyIdentification135
            Get
                Return _invcr
            End Get
            Set(ByVal value As PartyIdentification135)
                _invcr = Value
            End Set
        End Property

        Public Property Invcee() As PartyIdentification135
            Get
                Return _invcee
            End Get
            Set(ByVal value As PartyIdentification135)
                _invcee = Value
            End Set
        End Property

        Public Property TaxRmt() As TaxInformation7
            Get
                Return _taxRmt
            End Get
            Set(ByVal value As TaxInformation7)
                _taxRmt = Value
            End Set
        End Property

        Public Property GrnshmtRmt() As Garnishment3
            Get
                Return _grnshmtRmt
            End Get
            Set(ByVal value As Garnishment3)
                _grnshmtRmt = Value
            End Set
        End Property

        ''' <summary>
        ''' EachStringLength resolves to the private nested attribute declared in this class. It
        ''' holds each entry to 1..140 characters when validated, while each entry is written as its
        ''' own AddtlRmtInf element.
        ''' </summary>
        <XmlElement("AddtlRmtInf"), EachStringLength(140)>
        Public Property AddtlRmtInf() As List(Of String)
            Get
                Return _addtlRmtInf
            End Get
            Set(ByVal value As List(Of String))
                _addtlRmtInf = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' Serializer for StructuredRemittanceInformation16, built on first read and
                ' cached.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(StructuredRemittanceInformation16)))
                Return _serializerXml
            End Get
        End Property

        ''' <summary>
        ''' Checks that every non-Nothing string in a list has between 1 and the given number of characters.
        ''' </summary>
        <AttributeUsage(AttributeTargets.Property)>
        Private NotInheritable Class EachStringLengthAttribute
            Inherits ValidationAttribute

            ''' <summary>
            ''' Inclusive upper bound on each entry's length; the lower bound of 1 is fixed in
            ''' IsValid.
            ''' </summary>
            Private ReadOnly _max As Integer

            Public Sub New(ByVal max As Integer)
                _max = max
            End Sub

            ''' <summary>
            ''' Validator passes the property value here. With a bound of 140, {"abc", Nothing}
            ''' passes because the Nothing entry is skipped, {"abc", ""} fails at the empty string,
            ''' and a list with one 141-character entry fails. The loop returns at the first failing
            ''' entry.
            ''' </summary>
            Public Overrides Function IsValid(ByVal value As Object) As Boolean
                ' TryCast yields Nothing both for a Nothing property and for a value that is not a
                ' sequence of strings. Both cases count as valid.
                Dim items As IEnumerable(Of String) = TryCast(value, IEnumerable(Of String))
                If items Is Nothing Then Return True
                For Each s As String In items
                    ' AndAlso guards Length against Nothing entries. OrElse covers both bounds, so
                    ' length 0 and length _max + 1 each fail.
                    If s IsNot Nothing AndAlso (s.Length < 1 OrElse s.Length > _max) Then Return False
                Next
                Return True
            End Function
        End Class
    End Class

    ''' <summary>
    ''' Carries remittance as free-text lines, structured blocks, or both; no member here requires
    ''' either list to be present.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class RemittanceInformation16
        Private _ustrd As List(Of String)

        Private _strd As List(Of StructuredRemittanceInformation16)

        ''' <summary>
        ''' Every string becomes its own Ustrd element, and the nested EachStringLength keeps each
        ''' one within 1..140 characters under validation.
        ''' </summary>
        <XmlElement("Ustrd"), EachStringLength(140)>
        Public Property Ustrd() As List(Of String)
            Get
                Return _ustrd
            End Get
            Set(ByVal value As List(Of String))
                _ustrd = Value
            End Set
        End Property

        ''' <summary>
        ''' Each StructuredRemittanceInformation16 is written as a Strd sibling element, with no
        ''' wrapper around the list.
        ''' </summary>
        <XmlElement("Strd")>
        Public Property Strd() As List(Of StructuredRemittanceInformation16)
            Get
                Return _strd
            End Get
            Set(ByVal value As List(Of StructuredRemittanceInformation16))
                _strd = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' Caches the RemittanceInformation16 serializer after first building it.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(RemittanceInformation16)))
                Return _serializerXml
            End Get
        End Property

        ''' <summary>
        ''' Checks that every non-Nothing string in a list has between 1 and the given number of characters.
        ''' </summary>
        <AttributeUsage(AttributeTargets.Property)>
        Private NotInheritable Class EachStringLengthAttribute
            Inherits ValidationAttribute

            ''' <summary>
            ''' Holds the maximum passed in the attribute usage, which is 140 for Ustrd.
            ''' </summary>
            Private ReadOnly _max As Integer

            Public Sub New(ByVal max As Integer)
                _max = max
            End Sub

            ''' <summary>
            ''' Returns False on the first entry shorter than 1 or longer than _max. A list such as
            ''' {"ok", Nothing, "fine"} passes, because Nothing entries are skipped.
            ''' </summary>
            Public Overrides Function IsValid(ByVal value As Object) As Boolean
                ' A missing list or a value of another type gives Nothing here and is accepted.
                Dim items As IEnumerable(Of String) = TryCast(value, IEnumerable(Of String))
                If items Is Nothing Then Return True
                For Each s As String In items
                    If s IsNot Nothing AndAlso (s.Length < 1 OrElse s.Length > _max) Then Return False
                Next
                Return True
            End Function
        End Class
    End Class

    ''' <summary>
    ''' One place where remittance details can be found: a required Mtd, an optional electronic
    ''' address and an optional postal name-and-address.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class RemittanceLocationData1
        ''' <summary>
        ''' Required only fails when Mtd has no value at all.
        ''' </summary>
        Private _mtd As RemittanceLocationMethod2Code

        Private _elctrncAdr As String

        Private _pstlAdr As NameAndAddress16

        <[Required]()>
        Public Property Mtd() As RemittanceLocationMethod2Code
            Get
                Return _mtd
            End Get
            Set(ByVal value As RemittanceLocationMethod2Code)
                _mtd = Value
            End Set
        End Property


        ''' <summary>
        ''' Accepts 1..2048 characters; Nothing passes, so either this or PstlAdr may be absent.
        ''' </summary>
        <MinLength(1), MaxLength(2048), StringLength(2048, MinimumLength:=1)>
        Public Property ElctrncAdr() As String
            Get
                Return _elctrncAdr
            End Get
            Set(ByVal value As String)
                _elctrncAdr = Value
            End Set
        End Property

        Public Property PstlAdr() As NameAndAddress16
            Get
                Return _pstlAdr
            End Get
            Set(ByVal value As NameAndAddress16)
                _pstlAdr = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(RemittanceLocationData1)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A name and postal address, both required for validation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class NameAndAddress16
        Private _nm As String

        Private _adr As PostalAddress24

        ''' <summary>
        ''' Required also rejects an empty or whitespace-only string by default. "   " therefore
        ''' fails here even though its length of 3 is within 1..140.
        ''' </summary>
        <[Required](), MinLength(1), MaxLength(140), StringLength(140, MinimumLength:=1)>
        Public Property Nm() As String
            Get
                Return _nm
            End Get
            Set(ByVal value As String)
                _nm = Value
            End Set
        End Property

        ''' <summary>
        ''' Validation fails when Adr is Nothing; the contents of the PostalAddress24 are not
        ''' checked by this attribute.
        ''' </summary>
        <[Required]()>
        Public Property Adr() As PostalAddress24
            Get
                Return _adr
            End Get
            Set(ByVal value As PostalAddress24)
                _adr = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(NameAndAddress16)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Ties an optional remittance identifier to any number of location entries.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class RemittanceLocation7
        Private _rmtId As String

        Private _rmtLctnDtls As List(Of RemittanceLocationData1)

        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property RmtId() As String
            Get
                Return _rmtId
            End Get
            Set(ByVal value As String)
                _rmtId = Value
            End Set
        End Property

        ''' <summary>
        ''' Each RemittanceLocationData1 becomes its own RmtLctnDtls element at this level.
        ''' </summary>
        <XmlElement("RmtLctnDtls")>
        Public Property RmtLctnDtls() As List(Of RemittanceLocationData1)
            Get
                Return _rmtLctnDtls
            End Get
            Set(ByVal value As List(Of RemittanceLocationData1))
                _rmtLctnDtls = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' First access creates the RemittanceLocation7 serializer; later ones reuse it.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(RemittanceLocation7)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A tax block: creditor and debtor parties, text fields, two totals, a date, a sequence number
    ''' and a list of records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class TaxInformation8

        Private _cdtr As TaxParty1

        Private _dbtr As TaxParty2

        Private _admstnZone As String

        Private _refNb As String

        Private _mtd As String

        Private _ttlTaxblBaseAmt As ActiveOrHistoricCurrencyAndAmount

        Private _ttlTaxAmt As ActiveOrHistoricCurrencyAndAmount

        Private _dt As Date

        Private _seqNb As Decimal

        Private _rcrd As List(Of TaxRecord2)

        Public Property Cdtr() As TaxParty1
            Get
                Return _cdtr
            End Get
            Set(ByVal value As TaxParty1)
                _cdtr = value
            End Set
        End Property

        Public Property Dbtr() As TaxParty2
            Get
                Return _dbtr
            End Get
            Set(ByVal value As TaxParty2)
                _dbtr = value
            End Set
        End Property

        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property AdmstnZone() As String
            Get
                Return _admstnZone
            End Get
            Set(ByVal value As String)
                _admstnZone = value
            End Set
        End Property

        ''' <summary>
        ''' RefNb allows up to 140 characters, while AdmstnZone and Mtd are limited to 35.
        ''' </summary>
        <MinLength(1), MaxLength(140), StringLength(140, MinimumLength:=1)>
        Public Property RefNb() As String
            Get
                Return _refNb
            End Get
            Set(ByVal value As String)
                _refNb = value
            End Set
        End Property

        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Mtd() As String
            Get
                Return _mtd
            End Get
            Set(ByVal value As String)
                _mtd = value
            End Set
        End Property

        Public Property TtlTaxblBaseAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _ttlTaxblBaseAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _ttlTaxblBaseAmt = value
            End Set
        End Property

        Public Property TtlTaxAmt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _ttlTaxAmt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _ttlTaxAmt = value
            End Set
        End Property

        ''' <summary>
        ''' Date-only output; always emitted because Date is a value type, defaulting to 0001-01-01
        ''' when unset.
        ''' </summary>
        <XmlElement(DataType:="date")>
        Public Property Dt() As Date
            Get
                Return _dt
            End Get
            Set(ByVal value As Date)
                _dt = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal is a value type with no Specified companion, so SeqNb is always written, as 0
        ''' when never set.
        ''' </summary>
        Public Property SeqNb() As Decimal
            Get
                Return _seqNb
            End Get
            Set(ByVal value As Decimal)
                _seqNb = value
            End Set
        End Property

        ''' <summary>
        ''' Flattened into repeated Rcrd elements, one per TaxRecord2, in list order.
        ''' </summary>
        <XmlElement("Rcrd")>
        Public Property Rcrd() As List(Of TaxRecord2)
            Get
                Return _rcrd
            End Get
            Set(ByVal value As List(Of TaxRecord2))
                _rcrd = value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(TaxInformation8)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One structured regulatory detail: type text, date, country, code, amount and a list of info
    ''' lines.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class StructuredRegulatoryReporting3

        Private _tp As String

        Private _dt As Date

        Private _ctry As String

        Private _cd As String

        Private _amt As ActiveOrHistoricCurrencyAndAmount

        Private _inf As List(Of String)

        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Tp() As String
            Get
                Return _tp
            End Get
            Set(ByVal value As String)
                _tp = value
            End Set
        End Property

        <XmlElement(DataType:="date")>
        Public Property Dt() As Date
            Get
                Return _dt
            End Get
            Set(ByVal value As Date)
                _dt = Value
            End Set
        End Property

        ''' <summary>
        ''' RegularExpressionAttribute requires the whole string to match the pattern. "ES" passes,
        ''' while "es", "E" and "ESP" fail; Nothing and "" are treated as valid.
        ''' </summary>
        <RegularExpression("[A-Z]{2,2}")>
        Public Property Ctry() As String
            Get
                Return _ctry
            End Get
            Set(ByVal value As String)
                _ctry = Value
            End Set
        End Property

        ''' <summary>
        ''' Cd accepts 1..10 characters, so an 11-character code fails validation.
        ''' </summary>
        <MinLength(1), MaxLength(10), StringLength(10, MinimumLength:=1)>
        Public Property Cd() As String
            Get
                Return _cd
            End Get
            Set(ByVal value As String)
                _cd = Value
            End Set
        End Property

        Public Property Amt() As ActiveOrHistoricCurrencyAndAmount
            Get
                Return _amt
            End Get
            Set(ByVal value As ActiveOrHistoricCurrencyAndAmount)
                _amt = value
            End Set
        End Property

        ''' <summary>
        ''' The nested EachStringLength with 35 keeps each Inf entry within 1..35 characters; each
        ''' entry is written as its own Inf element.
        ''' </summary>
        <XmlElement("Inf"), EachStringLength(35)>
        Public Property Inf() As List(Of String)
            Get
                Return _inf
            End Get
            Set(ByVal value As List(Of String))
                _inf = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(StructuredRegulatoryReporting3)))
                Return _serializerXml
            End Get
        End Property

        ''' <summary>
        ''' Checks that every non-Nothing string in a list has between 1 and the given number of characters.
        ''' </summary>
        <AttributeUsage(AttributeTargets.Property)>
        Private NotInheritable Class EachStringLengthAttribute
            Inherits ValidationAttribute

            ''' <summary>
            ''' Holds 35 for the Inf usage in this class.
            ''' </summary>
            Private ReadOnly _max As Integer

            Public Sub New(ByVal max As Integer)
                _max = max
            End Sub

            ''' <summary>
            ''' With a bound of 35, {"A", Nothing} passes, while {""} and a 36-character entry each
            ''' fail. A list that is Nothing or not a string sequence passes.
            ''' </summary>
            Public Overrides Function IsValid(ByVal value As Object) As Boolean
                Dim items As IEnumerable(Of String) = TryCast(value, IEnumerable(Of String))
                If items Is Nothing Then Return True
                For Each s As String In items
                    ' Nothing entries are skipped before Length is read. Any other entry must have
                    ' a length from 1 through _max inclusive.
                    If s IsNot Nothing AndAlso (s.Length < 1 OrElse s.Length > _max) Then Return False
                Next
                Return True
            End Function
        End Class
    End Class

    ''' <summary>
    ''' A regulatory authority's name (1..140 characters) and two-letter country.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class RegulatoryAuthority2

        Private _nm As String

        Private _ctry As String

        <MinLength(1), MaxLength(140), StringLength(140, MinimumLength:=1)>
        Public Property Nm() As String
            Get
                Return _nm
            End Get
            Set(ByVal value As String)
                _nm = Value
            End Set
        End Property

        ''' <summary>
        ''' The full string must be exactly two uppercase letters A-Z to pass; Nothing or "" passes.
        ''' </summary>
        <RegularExpression("[A-Z]{2,2}")>
        Public Property Ctry() As String
            Get
                Return _ctry
            End Get
            Set(ByVal value As String)
                _ctry = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(RegulatoryAuthority2)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Groups a reporting indicator, an optional authority and any number of structured details.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class RegulatoryReporting3
        Private _dbtCdtRptgInd As RegulatoryReportingType1Code

        Private _authrty As RegulatoryAuthority2

        Private _dtls As List(Of StructuredRegulatoryReporting3)

        Public Property DbtCdtRptgInd() As RegulatoryReportingType1Code
            Get
                Return _dbtCdtRptgInd
            End Get
            Set(ByVal value As RegulatoryReportingType1Code)
                _dbtCdtRptgInd = Value
            End Set
        End Property

        Public Property Authrty() As RegulatoryAuthority2
            Get
                Return _authrty
            End Get
            Set(ByVal value As RegulatoryAuthority2)
                _authrty = Value
            End Set
        End Property

        ''' <summary>
        ''' Each StructuredRegulatoryReporting3 is written as a Dtls sibling; a Nothing or empty
        ''' list writes none.
        ''' </summary>
        <XmlElement("Dtls")>
        Public Property Dtls() As List(Of StructuredRegulatoryReporting3)
            Get
                Return _dtls
            End Get
            Set(ByVal value As List(Of StructuredRegulatoryReporting3))
                _dtls = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' Lazily created serializer for RegulatoryReporting3, reused after the first read.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(RegulatoryReporting3)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same Cd/Prtry string choice as the other classes, with ItemChoiceType11 as the selector.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class Purpose2Choice
        Private _item As String

        Private _itemElementName As ItemChoiceType11

        ''' <summary>
        ''' On write, ItemElementName names the element for Item; on read, it is set from whichever
        ''' of Cd or Prtry was found.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cd")> _
        <System.Xml.Serialization.XmlElementAttribute("Prtry")> _
        <System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me._item
            End Get
            Set(ByVal value As String)
                Me._item = value
            End Set
        End Property

        ''' <summary>
        ''' Ignored by the serializer; set it with Item, or the enum's zero value picks the element
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType11
            Get
                Return Me._itemElementName
            End Get
            Set(ByVal value As ItemChoiceType11)
                Me._itemElementName = value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(Purpose2Choice)))
                Return _serializerXml
            End Get
        End Property
    End Class

    ''' <summary>
    ''' An instruction for the creditor agent: a Cd value plus optional free text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09"), _
     System.Serializable()> _
    Public Class InstructionForCreditorAgent1
        Private _cd As Instruction3Code

        Private _instrInf As String

        Public Property Cd() As Instruction3Code
            Get
                Return _cd
            End Get
            Set(ByVal value As Instruction3Code)
                _cd = Value
            End Set
        End Property

        ''' <summary>
        ''' InstrInf accepts 1..140 characters when validated; Nothing leaves the text element out
        ''' of the XML.
        ''' </summary>
        <MinLength(1), MaxLength(140), StringLength(140, MinimumLength:=1)>
        Public Property InstrInf() As String
            Get
                Return _instrInf
            End Get
            Set(ByVal value As String)
                _instrInf = Value
            End Set
        End Property

        Private Shared _serializerXml As Xml.Serialization.XmlSerializer
        Private Shared ReadOnly Property Serializer As Xml.Serialization.XmlSerializer
            Get
                ' The InstructionForCreditorAgent1 serializer is built once on first read and then
                ' returned from the shared field.
                _serializerXml = If(_serializerXml, New XmlSerializer(GetType(InstructionForCreditorAgent1)))
                Return _serializerXml
            End Get
        End Property
    End Class

End Namespace
