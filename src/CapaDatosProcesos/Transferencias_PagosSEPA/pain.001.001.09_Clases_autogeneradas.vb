Imports System.CodeDom.Compiler
Imports System.Xml.Serialization

Namespace Transferencias_PagosSEPA
    ''' <summary>
    ''' These are separate types from the pain.001.001.03 enums of the same names. They bind to the
    ''' .09 namespace, so each set belongs only to its own document version.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum AddressType2Code
        ADDR
        ''' <summary>
        ''' Post Box.
        ''' </summary>
        PBOX
        ''' <summary>
        ''' Residential Address.
        ''' </summary>
        HOME
        ''' <summary>
        ''' Business Address.
        ''' </summary>
        BIZZ
        ''' <summary>
        ''' Mail To Address.
        ''' </summary>
        MLTO
        ''' <summary>
        ''' Delivery To Address.
        ''' </summary>
        DLVY
    End Enum

    ''' <summary>
    ''' This has the same four members in the same order as the .03 Authorisation1Code.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum Authorisation1Code
        AUTH
        FDET
        FSUM
        ILEV
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum ChargeBearerType1Code
        ''' <summary>
        ''' All transaction charges are to be borne by the debtor.
        ''' </summary>
        DEBT
        ''' <summary>
        ''' All transaction charges are to be borne by the creditor.
        ''' </summary>
        CRED
        ''' <summary>
        ''' Shared - in a credit transfer context, means that transaction charges on the sender side are to be borne by the debtor, transaction charges on the receiver side are to be borne by the creditor.In a direct debit context, means that transaction charges on the sender side are to be borne by the creditor, transaction charges on the receiver side are to be borne by the debtor.
        ''' </summary>
        SHAR
        ''' <summary>
        ''' Charges are to be applied following the rules agreed in the service level and/or scheme.
        ''' </summary>
        SLEV
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum ChequeDelivery1Code
        MLDB
        MLCD
        MLFA
        CRDB
        CRCD
        CRFA
        PUDB
        PUCD
        PUFA
        RGDB
        RGCD
        RGFA
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum ChequeType2Code
        CCHQ
        ''' <summary>
        ''' Certified Cheque. Cheque issued by a bank and guaranteed against insufficient funds with money held aside by the bank to cover the cheque.
        ''' </summary>
        CCCH
        ''' <summary>
        ''' Bankers Cheque.
        ''' </summary>
        BCHQ
        ''' <summary>
        ''' Draft.
        ''' </summary>
        DRFT
        ''' <summary>
        ''' Electronic Draft. Electronic instruction to a Debtor Agent to 'draw a draft' on the Creditor Account the Instructed Agent passes the Instruction on to the Debtor Agent using paper (cheque or draft) clearing and settlement systems.
        ''' </summary>
        ELDR
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum DocumentType3Code
        RADM
        RPIN
        ''' <summary>
        ''' Foreign exchange trade deal document. Document providing details of a foreign exchange deal.
        ''' </summary>
        FXDR
        ''' <summary>
        ''' Dispatch advice. Document that may be required within a payment process providing status or informational purposes.
        ''' </summary>
        DISP
        ''' <summary>
        ''' Purchase order. Document authorising the purchase of goods or services.
        ''' </summary>
        PUOR
        SCOR
    End Enum

    ''' <summary>
    ''' Members 0 to 14 match DocumentType5Code of the .03 file, and PUOR comes last as 15. Add new
    ''' codes at the end to keep the existing values.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum DocumentType6Code
        ''' <summary>
        ''' Metered Services Invoice.
        ''' </summary>
        MSIN
        ''' <summary>
        ''' Credit Note Related To Financial Adjustements.
        ''' </summary>
        CNFA
        ''' <summary>
        ''' Debit Note Related To Financial Adjustements.
        ''' </summary>
        DNFA
        ''' <summary>
        ''' Commercial Invoice.
        ''' </summary>
        CINV
        ''' <summary>
        ''' Credit Note.
        ''' </summary>
        CREN
        ''' <summary>
        ''' Debit Note.
        ''' </summary>
        DEBN
        ''' <summary>
        ''' Hire Invoice.
        ''' </summary>
        HIRI
        ''' <summary>
        ''' Self-Billed Invoice.
        ''' </summary>
        SBIN
        CMCN
        ''' <summary>
        ''' Statement of Account.
        ''' </summary>
        SOAC
        ''' <summary>
        ''' Dispatch advice, sometimes used to carry remittance information. Can be part of SEPA remittance information.
        ''' </summary>
        DISP
        ''' <summary>
        ''' Bill or lading.
        ''' </summary>
        BOLD
        ''' <summary>
        ''' Payment voucher.
        ''' </summary>
        VCHR
        AROI
        TSUT
        ''' <summary>
        ''' Purchase order. Document authorising the purchase of goods or services. It can be sent between the buyer and the seller party before the invoice arrives, or sent within a remittance advice that can be processed automatically.
        ''' </summary>
        PUOR
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum Instruction3Code
        CHQB
        ''' <summary>
        ''' Should be cashed by the Creditor against positive identification.
        ''' </summary>
        HOLD
        PHOB
        TELB
    End Enum

    ''' <summary>
    ''' The values are DOCT 0, MADM 1, MISS 2, MIST 3 and MIKS 4. This order differs from
    ''' NamePrefix1Code, so map between them by name.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum NamePrefix2Code
        ''' <summary>
        ''' Doctor.
        ''' </summary>
        DOCT
        ''' <summary>
        ''' Madam.
        ''' </summary>
        MADM
        ''' <summary>
        ''' Miss.
        ''' </summary>
        MISS
        MIST
        MIKS
    End Enum

    ''' <summary>
    ''' This enum exists only in the .09 file, and an unset field holds LETT (0).
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum PreferredContactMethod1Code
        ''' <summary>
        ''' Letter.
        ''' </summary>
        LETT
        ''' <summary>
        ''' Mail.
        ''' </summary>
        MAIL
        ''' <summary>
        ''' Phone.
        ''' </summary>
        PHON
        ''' <summary>
        ''' Fax.
        ''' </summary>
        FAXX
        ''' <summary>
        ''' Mobile phone.
        ''' </summary>
        CELL
    End Enum

    ''' <summary>
    ''' This has identical members and order to the .03 RemittanceLocationMethod2Code, FAXI 0 to
    ''' SMSM 5.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum RemittanceLocationMethod2Code
        ''' <summary>
        ''' Facsimile number.
        ''' </summary>
        FAXI
        ''' <summary>
        ''' Electronic Data Interchange.
        ''' </summary>
        EDIC
        ''' <summary>
        ''' Uniform Resource Identifier.
        ''' </summary>
        URID
        ''' <summary>
        ''' Email address.
        ''' </summary>
        EMAL
        ''' <summary>
        ''' Postal address.
        ''' </summary>
        POST
        ''' <summary>
        ''' SMS.
        ''' </summary>
        SMSM
    End Enum

    ''' <summary>
    ''' MM01 is 0, so month m is member m - 1. QTR1 is 12, and HLF1 is 16.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")> _
    Public Enum TaxRecordPeriod1Code
        ''' <summary>
        ''' January.
        ''' </summary>
        MM01
        ''' <summary>
        ''' February.
        ''' </summary>
        MM02
        ''' <summary>
        ''' March.
        ''' </summary>
        MM03
        ''' <summary>
        ''' April.
        ''' </summary>
        MM04
        ''' <summary>
        ''' May.
        ''' </summary>
        MM05
        ''' <summary>
        ''' June.
        ''' </summary>
        MM06
        ''' <summary>
        ''' July.
        ''' </summary>
        MM07
        ''' <summary>
        ''' August.
        ''' </summary>
        MM08
        ''' <summary>
        ''' September.
        ''' </summary>
        MM09
        ''' <summary>
        ''' October.
        ''' </summary>
        MM10
        ''' <summary>
        ''' November.
        ''' </summary>
        MM11
        ''' <summary>
        ''' December.
        ''' </summary>
        MM12
        ''' <summary>
        ''' First quarter.
        ''' </summary>
        QTR1
        ''' <summary>
        ''' Second quarter.
        ''' </summary>
        QTR2
        ''' <summary>
        ''' Third quarter.
        ''' </summary>
        QTR3
        ''' <summary>
        ''' Fourth quarter.
        ''' </summary>
        QTR4
        ''' <summary>
        ''' First half of year.
        ''' </summary>
        HLF1
        ''' <summary>
        ''' Second half of year.
        ''' </summary>
        HLF2
    End Enum
End Namespace
