Imports System.ComponentModel.DataAnnotations

Namespace Tranferencias_Pagos_SEPA

#Region " Clases auxiliares "

#Region " Clases que se serializan correctamente según lo que necesito "

#Region " Clases usadas "

    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Partial Public Class GroupHeader32

        ''' <summary>
        ''' Shared means one field for the whole class. XmlSerializer skips private fields, so this
        ''' is never written to the message.
        ''' </summary>
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' The setter stores whatever it is given without trimming or checks, so an empty or
        ''' over-long id reaches the XML unchanged unless a DataAnnotations Validator is run on the
        ''' header first.
        ''' </summary>
        Private _msgId As String

        ''' <summary>
        ''' A header built without setting CreDtTm keeps the Date default and is written as
        ''' 0001-01-01T00:00:00.
        ''' </summary>
        Private _creDtTm As Date

        Private _authstn As List(Of Authorisation1Choice)

        ''' <summary>
        ''' The count is kept as text, so a value such as "007" is written with its leading zeros;
        ''' the digit limit counts those zeros, so "000000000000007" (15 digits) still passes.
        ''' </summary>
        Private _nbOfTxs As String

        ''' <summary>
        ''' XmlSerializer formats a Decimal with invariant culture, so 1250.5 is written with a dot
        ''' on any machine culture, and the Decimal's scale is kept, so 10.50 is written as 10.50
        ''' rather than 10.5.
        ''' </summary>
        Private _ctrlSum As Decimal

        ''' <summary>
        ''' Only the reference is held here, so later changes to the assigned party object also show
        ''' up in the serialized header.
        ''' </summary>
        Private _initgPty As PartyIdentification32

        Private _fwdgAgt As BranchAndFinancialInstitutionIdentification4

        ''' <summary>
        ''' Allows 1 to 35 characters. None of these attributes run on assignment or during
        ''' XmlSerializer output; they are checked only when a DataAnnotations Validator is called
        ''' on the object.
        ''' </summary>
        <MinLength(1)>
        <MaxLength(35)>
        <StringLength(35, MinimumLength:=1)>
        Public Property MsgId As String
            Get
                Return Me._msgId
            End Get
            Set
                Me._msgId = Value
            End Set
        End Property


        ''' <summary>
        ''' Without a DataType this is written as a full dateTime including the time, unlike RltdDt.
        ''' </summary>
        Public Property CreDtTm As Date
            Get
                ' The Kind of the stored Date decides the written form: a Utc value gets a
                ' trailing Z, a Local value gets its UTC offset, and an Unspecified value gets no
                ' zone at all.
                Return Me._creDtTm
            End Get
            Set
                Me._creDtTm = Value
            End Set
        End Property


        ''' <summary>
        ''' Each item is written as a repeated Authstn element directly inside the header. A null
        ''' list writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Authstn")>
        Public Property Authstn As List(Of Authorisation1Choice)
            Get
                ' The getter returns the list held in the field, so a caller that adds items to it
                ' changes what the next serialization writes.
                Return Me._authstn
            End Get
            Set
                Me._authstn = Value
            End Set
        End Property


        ''' <summary>
        ''' The whole value must be 1 to 15 digits: "3" matches, "3a" and "0000000000000001" (16
        ''' digits) do not. A null or empty value passes this attribute.
        ''' </summary>
        <RegularExpression("[0-9]{1,15}")>
        Public Property NbOfTxs As String
            Get
                Return Me._nbOfTxs
            End Get
            Set
                Me._nbOfTxs = Value
            End Set
        End Property


        ''' <summary>
        ''' Decimal is a value type and has no Specified companion, so CtrlSum is always written,
        ''' even when it is 0.
        ''' </summary>
        Public Property CtrlSum As Decimal
            Get
                Return Me._ctrlSum
            End Get
            Set
                Me._ctrlSum = Value
            End Set
        End Property


        ''' <summary>
        ''' A null reference here leaves the element out of the XML.
        ''' </summary>
        Public Property InitgPty As PartyIdentification32
            Get
                Return Me._initgPty
            End Get
            Set
                Me._initgPty = Value
            End Set
        End Property


        ''' <summary>
        ''' As with InitgPty, a Nothing value writes no FwdgAgt element, so a header can be
        ''' serialized with either, both or neither of these two parties set.
        ''' </summary>
        Public Property FwdgAgt As BranchAndFinancialInstitutionIdentification4
            Get
                Return Me._fwdgAgt
            End Get
            Set
                Me._fwdgAgt = Value
            End Set
        End Property

    End Class


    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Partial Public Class CustomerCreditTransferInitiationV03

        ''' <summary>
        ''' This property has no XmlElement attribute, so it is written as a GrpHdr element in the
        ''' pain.001.001.03 namespace; a Nothing value leaves the header out entirely.
        ''' </summary>
        Private _grpHdr As GroupHeader32

        ''' <summary>
        ''' Every item becomes its own PmtInf element placed directly in the message, with no
        ''' wrapping element around the group.
        ''' </summary>
        Private _pmtInf As List(Of PaymentInstructionInformation3)

        ''' <summary>
        ''' Static XmlSerializer
        ''' </summary>
        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' Informacion de cabecera del mensaje
        ''' </summary>
        Public Property GrpHdr As GroupHeader32
            Get
                Return Me._grpHdr
            End Get
            Set
                Me._grpHdr = Value
            End Set
        End Property

        ''' <summary>
        ''' Informacion de instruccion de pago 
        ''' </summary>
        <System.Xml.Serialization.XmlElement("PmtInf")>
        <System.ComponentModel.DataAnnotations.Required>
        Public Property PmtInf As List(Of PaymentInstructionInformation3)
            Get
                ' Required only rejects Nothing here: an empty list passes validation and then
                ' writes no PmtInf element at all, so a count of items has to be checked
                ' separately.
                Return Me._pmtInf
            End Get
            Set
                Me._pmtInf = Value
            End Set
        End Property

    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Partial Public Class CreditorReferenceType2

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' A Nothing value leaves CdOrPrtry out of the Tp element, and nothing in this class forces
        ''' it to be set.
        ''' </summary>
        Private _cdOrPrtry As CreditorReferenceType1Choice

        ''' <summary>
        ''' Nothing passes the three length attributes, and the element is then omitted; an empty
        ''' string fails them, but it is still written as an empty element when no Validator is
        ''' called.
        ''' </summary>
        Private _issr As String

        ''' <remarks/>
        Public Property CdOrPrtry As CreditorReferenceType1Choice
            Get
                Return Me._cdOrPrtry
            End Get
            Set
                Me._cdOrPrtry = Value
            End Set
        End Property


        ''' <summary>
        ''' Allows 1 to 35 characters.
        ''' </summary>
        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Issr As String
            Get
                Return Me._issr
            End Get
            Set
                Me._issr = Value
            End Set
        End Property

    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Partial Public Class CreditorReferenceInformation2

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Private _tp As CreditorReferenceType2

        ''' <summary>
        ''' Ref goes through the same 1 to 35 limits as Issr, so a 36-character reference fails
        ''' validation while the setter still accepts it.
        ''' </summary>
        Private _ref As String

        ''' <remarks/>
        Public Property Tp As CreditorReferenceType2
            Get
                Return Me._tp
            End Get
            Set
                Me._tp = Value
            End Set
        End Property


        ''' <summary>
        ''' Allows 1 to 35 characters.
        ''' </summary>
        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Ref As String
            Get
                Return Me._ref
            End Get
            Set
                Me._ref = Value
            End Set
        End Property

    End Class


    <Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Partial Public Class DocumentAdjustment1

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' A Nothing amount omits the whole Amt element, including its Ccy attribute.
        ''' </summary>
        Private _amt As ActiveOrHistoricCurrencyAndAmount

        Private _cdtDbtInd As CreditDebitCode

        ''' <summary>
        ''' Allows 1 to 4 characters: "ABCD" passes, "ABCDE" and "" fail, and Nothing passes because
        ''' the length attributes skip null values.
        ''' </summary>
        Private _rsn As String

        ''' <summary>
        ''' Allows 1 to 140 characters, checked the same way as Rsn, with Nothing passing and an
        ''' empty string failing.
        ''' </summary>
        Private _addtlInf As String

        ''' <remarks/>
        Public Property Amt As ActiveOrHistoricCurrencyAndAmount
            Get
                Return Me._amt
            End Get
            Set
                Me._amt = Value
            End Set
        End Property


        ''' <remarks/>
        Public Property CdtDbtInd As CreditDebitCode
            Get
                Return Me._cdtDbtInd
            End Get
            Set
                Me._cdtDbtInd = Value
            End Set
        End Property


        ''' <remarks/>
        <MinLength(1), MaxLength(4), StringLength(4, MinimumLength:=1)>
        Public Property Rsn As String
            Get
                Return Me._rsn
            End Get
            Set
                Me._rsn = Value
            End Set
        End Property


        ''' <remarks/>
        <MinLength(1), MaxLength(140), StringLength(140, MinimumLength:=1)>
        Public Property AddtlInf As String
            Get
                Return Me._addtlInf
            End Get
            Set
                Me._addtlInf = Value
            End Set
        End Property

    End Class


    <Serializable()> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Partial Public Class ActiveOrHistoricCurrencyAndAmount

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        Private _ccy As String

        ''' <summary>
        ''' Together with Ccy this yields the form &lt;Amt Ccy="EUR"&gt;12.50&lt;/Amt&gt;: the code
        ''' sits in an attribute and the Decimal is the element's text.
        ''' </summary>
        Private _value As Decimal

        ''' <remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(), _
            RegularExpression("[A-Z]{3,3}"), _
            Required()> _
        Public Property Ccy As String
            Get
                ' The pattern must match the whole value, so "EUR" passes while "eur" and "EURO"
                ' fail; Required also rejects Nothing and the empty string.
                Return _ccy
            End Get
            Set
                ' The setter does no case change, so a lower-case code is stored and written as
                ' given even though validation would reject it.
                _ccy = Value
            End Set
        End Property

        ''' <remarks/>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value As Decimal
            Get
                ' Being the element text, the Decimal is written with invariant culture and keeps
                ' its scale, so 5.00 appears as 5.00 after the Ccy attribute.
                Return _value
            End Get
            Set
                _value = Value
            End Set
        End Property

    End Class


    <Serializable()>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Partial Public Class ReferredDocumentType2

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' A Nothing value leaves CdOrPrtry out, and ReferredDocumentType2 then holds at most the
        ''' issuer string.
        ''' </summary>
        Private _cdOrPrtry As ReferredDocumentType1Choice

        Private _issr As String

        ''' <remarks/>
        Public Property CdOrPrtry As ReferredDocumentType1Choice
            Get
                Return Me._cdOrPrtry
            End Get
            Set
                Me._cdOrPrtry = Value
            End Set
        End Property


        ''' <summary>
        ''' Allows 1 to 35 characters; Nothing passes and the element is then omitted, while an
        ''' empty string fails validation.
        ''' </summary>
        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Issr As String
            Get
                Return Me._issr
            End Get
            Set
                Me._issr = Value
            End Set
        End Property

    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Partial Public Class ReferredDocumentInformation3

        Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer

        ''' <summary>
        ''' A Nothing type omits the Tp element, and Nb and RltdDt are still written on their own.
        ''' </summary>
        Private _tp As ReferredDocumentType2

        Private _nb As String

        Private _rltdDt As Date

        ''' <remarks/>
        Public Property Tp As ReferredDocumentType2
            Get
                Return Me._tp
            End Get
            Set
                Me._tp = Value
            End Set
        End Property


        ''' <summary>
        ''' Allows 1 to 35 characters, checked only by a Validator, so the setter below accepts any
        ''' length.
        ''' </summary>
        <MinLength(1), MaxLength(35), StringLength(35, MinimumLength:=1)>
        Public Property Nb As String
            Get
                Return Me._nb
            End Get
            Set
                Me._nb = Value
            End Set
        End Property


        ''' <summary>
        ''' DataType date writes only the date part (yyyy-MM-dd) and drops the time. Date is a value
        ''' type, so an unset value is still written as 0001-01-01.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property RltdDt As Date
            Get
                Return Me._rltdDt
            End Get
            Set
                ' The full Date, time included, is kept in the field, and only the output drops
                ' the time, so reading the property back still returns any time that was assigned.
                Me._rltdDt = Value
            End Set
        End Property

    End Class

#End Region ' Las clases usadas

#End Region

#End Region 'Clases auxiliares

End Namespace
