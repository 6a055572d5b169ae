' Enumerations generated by the xsd tool for the ISO 20022 pain.008.001.02 schema, each tagged
' with that schema's namespace so XmlSerializer writes them as its coded values. No member has an
' XmlEnum attribute, so the member name itself is the text written and read. Renaming a member
' changes the XML, and reading a value that is not listed fails deserialization. CHAR is bracketed
' only because Char is a Visual Basic keyword, and it still serializes as CHAR. DISP appears in
' two enums, which is allowed because each enum is a separate type.
Namespace SepaSSD_Core

#Region "Clases visibles (de uso)"

#End Region

    ''' <summary>
    ''' Members take implicit values from 0 upward in declaration order, so an unset field of this
    ''' type holds ADDR. XmlSerializer writes names, not numbers, so reordering members leaves the
    ''' XML unchanged but changes the integer of any value stored as a number elsewhere. The same
    ''' holds for every enum here; TaxRecordPeriod1Code, for instance, numbers MM01 as 0 and HLF2 as
    ''' 17.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"), System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.008.001.02")> _
    Public Enum AddressType2Code

        '''<remarks/>
        ADDR

        '''<remarks/>
        PBOX

        '''<remarks/>
        HOME

        '''<remarks/>
        BIZZ

        '''<remarks/>
        MLTO

        '''<remarks/>
        DLVY
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"), System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.008.001.02")> _
    Public Enum CashAccountType4Code

        '''<remarks/>
        CASH

        '''<remarks/>
        [CHAR]

        '''<remarks/>
        COMM

        '''<remarks/>
        TAXE

        '''<remarks/>
        CISH

        '''<remarks/>
        TRAS

        '''<remarks/>
        SACC

        '''<remarks/>
        CACC

        '''<remarks/>
        SVGS

        '''<remarks/>
        ONDP

        '''<remarks/>
        MGLD

        '''<remarks/>
        NREX

        '''<remarks/>
        MOMA

        '''<remarks/>
        LOAN

        '''<remarks/>
        SLRY

        '''<remarks/>
        ODFT
    End Enum
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"), System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.008.001.02")> _
    Public Enum DocumentType3Code

        '''<remarks/>
        RADM

        '''<remarks/>
        RPIN

        '''<remarks/>
        FXDR

        '''<remarks/>
        DISP

        '''<remarks/>
        PUOR

        '''<remarks/>
        SCOR
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"), System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.008.001.02")> _
    Public Enum DocumentType5Code

        '''<remarks/>
        MSIN

        '''<remarks/>
        CNFA

        '''<remarks/>
        DNFA

        '''<remarks/>
        CINV

        '''<remarks/>
        CREN

        '''<remarks/>
        DEBN

        '''<remarks/>
        HIRI

        '''<remarks/>
        SBIN

        '''<remarks/>
        CMCN

        '''<remarks/>
        SOAC

        '''<remarks/>
        DISP

        '''<remarks/>
        BOLD

        '''<remarks/>
        VCHR

        '''<remarks/>
        AROI

        '''<remarks/>
        TSUT
    End Enum
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"), System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.008.001.02")> _
    Public Enum Frequency1Code

        '''<remarks/>
        YEAR

        '''<remarks/>
        MNTH

        '''<remarks/>
        QURT

        '''<remarks/>
        MIAN

        '''<remarks/>
        WEEK

        '''<remarks/>
        DAIL

        '''<remarks/>
        ADHO

        '''<remarks/>
        INDA
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"), System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.008.001.02")> _
    Public Enum RemittanceLocationMethod2Code

        '''<remarks/>
        FAXI

        '''<remarks/>
        EDIC

        '''<remarks/>
        URID

        '''<remarks/>
        EMAL

        '''<remarks/>
        POST

        '''<remarks/>
        SMSM
    End Enum
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.42"), System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.008.001.02")> _
    Public Enum TaxRecordPeriod1Code

        '''<remarks/>
        MM01

        '''<remarks/>
        MM02

        '''<remarks/>
        MM03

        '''<remarks/>
        MM04

        '''<remarks/>
        MM05

        '''<remarks/>
        MM06

        '''<remarks/>
        MM07

        '''<remarks/>
        MM08

        '''<remarks/>
        MM09

        '''<remarks/>
        MM10

        '''<remarks/>
        MM11

        '''<remarks/>
        MM12

        '''<remarks/>
        QTR1

        '''<remarks/>
        QTR2

        '''<remarks/>
        QTR3

        '''<remarks/>
        QTR4

        '''<remarks/>
        HLF1

        '''<remarks/>
        HLF2
    End Enum

End Namespace
