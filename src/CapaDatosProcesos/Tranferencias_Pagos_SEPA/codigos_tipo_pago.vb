Imports System.CodeDom.Compiler
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA
    ''' <summary>
    ''' XmlSerializer writes the member name as the element text, so renaming a member changes the
    ''' file. Reordering changes only the integer value. An unset field holds the first member, here
    ''' ADDR (0).
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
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
    ''' CRED is 0 and DEBT is 1 here, the reverse of ChargeBearerType1Code. Convert between the two
    ''' by name, never by integer cast.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Enum RegulatoryReportingType1Code
        ''' <summary>
        ''' Regulatory reporting information is related to transaction's credits.
        ''' </summary>
        CRED
        ''' <summary>
        ''' Regulatory reporting information is related to transaction's debts.
        ''' </summary>
        DEBT
        ''' <summary>
        ''' Regulatory reporting information is related to both the transaction's credits and debits.
        ''' </summary>
        BOTH
    End Enum

    ''' <summary>
    ''' The codes are written exactly as spelled, FAXI 0 to SMSM 5, in the same order as the
    ''' pain.001.001.09 enum of this name.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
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
    ''' Members 0 to 14 hold the same positions as DocumentType6Code in the pain.001.001.09 file.
    ''' That enum adds PUOR as 15, so PUOR alone has no counterpart here.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Enum DocumentType5Code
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
    End Enum


    ''' <summary>
    ''' DISP and PUOR also exist in DocumentType5Code with other integer values, such as DISP 3 here
    ''' against 10 there, so map between the two by name.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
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
    ''' SPOT is 0, so an unset rate type reads as SPOT and never as no type.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Enum ExchangeRateType1Code
        ''' <summary>
        ''' Specifies that the exchange rate is that of a foreign exchange trade agreed upon at the moment of the trade.  Also called the Deal Rate.
        ''' </summary>
        SPOT
        SALE
        ''' <summary>
        ''' Specifies that the exchange rate is agreed between the Forex trade counter parties at the moment of the trade.
        ''' </summary>
        AGRD
    End Enum

    ''' <summary>
    ''' MM01 is 0, not 1, so month m maps to member m - 1. For example, June (6) is MM06 with value
    ''' 5. QTR1 to QTR4 are 12 to 15, and HLF1 and HLF2 are 16 and 17.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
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

    ''' <summary>
    ''' CHAR is bracketed because it is a Visual Basic keyword. The brackets are not part of the
    ''' name, so the value is still written as CHAR.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Enum CashAccountType4Code
        ''' <summary>
        ''' Account used to post debits and credits when no specific account has been selected by the holder of the account.
        ''' </summary>
        CASH
        ''' <summary>
        ''' Account used to post charges.Charges includes all payments to financial institutions or other parties connected to the transfer of funds that are not detailed elsewhere.
        ''' </summary>
        [CHAR]
        ''' <summary>
        ''' Account used to post commission applicable to the transaction.
        ''' </summary>
        COMM
        ''' <summary>
        ''' Account used to post taxes applicable to the transaction.The commissions and taxes account are used when the full disclosure of the commission and tax amounts is provided elsewhere.
        ''' </summary>
        TAXE
        CISH
        TRAS
        SACC
        CACC
        ''' <summary>
        ''' Savings Account.
        ''' </summary>
        SVGS
        ''' <summary>
        ''' Overnight deposit account.
        ''' </summary>
        ONDP
        MGLD
        NREX
        MOMA
        ''' <summary>
        ''' Account is used to post transactions dedicated to loan settlements between financial institutions.
        ''' </summary>
        LOAN
        ''' <summary>
        ''' Beneficiary's account used to post amounts related to salary settlement with the debtor.
        ''' </summary>
        SLRY
        ''' <summary>
        ''' Account to which overdraft transaction amounts have been posted.
        ''' </summary>
        ODFT
    End Enum

    ''' <summary>
    ''' The values are DEBT 0, CRED 1, SHAR 2 and SLEV 3. The pain.001.001.09 file declares the same
    ''' names with the same values, so only this pair agrees under a cast.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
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

    ''' <summary>
    ''' These twelve codes are in the same order as the pain.001.001.09 ChequeDelivery1Code, so
    ''' values 0 to 11 agree between the two.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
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

    ''' <summary>
    ''' This has the same five members in the same order as ChequeType2Code in the pain.001.001.09
    ''' file.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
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

    ''' <summary>
    ''' This has the same four members in the same order as Authorisation1Code in the
    ''' pain.001.001.09 file.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Enum Authorisation1Code
        AUTH
        FDET
        FSUM
        ILEV
    End Enum

    ''' <summary>
    ''' This has the same four members in the same order as Instruction3Code in the pain.001.001.09
    ''' file.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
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
    ''' IncludeInSchema:=False keeps this enum out of any schema generated from these types. Cd and
    ''' Prtry must keep the exact spelling of the elements they name.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType
        Cd

        Prtry
    End Enum

    ''' <summary>
    ''' This and the enums after it have the same two members, yet each is its own type, so a value
    ''' moves between them only by conversion.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType1
        Cd

        Prtry
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType2
        Cd

        Prtry
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType3
        Cd

        Prtry
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType4
        Cd

        Prtry
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType5
        Cd

        Prtry
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType6
        Cd

        Prtry
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType7
        Cd

        Prtry
    End Enum

    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03", IncludeInSchema:=False)> _
    Public Enum ItemChoiceType8
        Cd

        Prtry
    End Enum

    ''' <summary>
    ''' The values are DOCT 0, MIST 1, MISS 2 and MADM 3. NamePrefix2Code orders them DOCT, MADM,
    ''' MISS, MIST, so casting MIST (1) there gives MADM. Convert by name.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
    Public Enum NamePrefix1Code
        ''' <summary>
        ''' Doctor.
        ''' </summary>
        DOCT
        MIST
        MISS
        ''' <summary>
        ''' Madam.
        ''' </summary>
        MADM
    End Enum

End Namespace
