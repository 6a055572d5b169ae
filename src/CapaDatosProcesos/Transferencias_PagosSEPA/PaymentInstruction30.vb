' Models one payment information block of a pain.001.001.09 credit transfer: the debtor with
' account and agent, the execution date, the charge settings and the list of credit transfer
' transactions. Each property is backed by a private field. XmlSerializer uses the property names
' as element names. The DataAnnotations attributes only take effect when a Validator checks the
' object, not during serialization. A serializer for the type is created on first use and cached.
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic
Imports System.Xml
Imports System.Xml.Serialization
Imports System.ComponentModel.DataAnnotations

Namespace Transferencias_PagosSEPA
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
Public Class PaymentInstruction30
    
    Private _pmtInfId As String
    
    Private _pmtMtd As PaymentMethod3Code
    
    Private _btchBookg As Boolean
    
    Private _nbOfTxs As String
    
    Private _ctrlSum As Decimal
    
    Private _pmtTpInf As PaymentTypeInformation26
    
    Private _reqdExctnDt As DateAndDateTime2Choice
    
    Private _poolgAdjstmntDt As Date
    
    Private _dbtr As PartyIdentification135
    
    Private _dbtrAcct As CashAccount38
    
    Private _dbtrAgt As BranchAndFinancialInstitutionIdentification6
    
    Private _dbtrAgtAcct As CashAccount38
    
    Private _instrForDbtrAgt As String
    
    Private _ultmtDbtr As PartyIdentification135
    
    Private _chrgBr As ChargeBearerType1Code
    
    Private _chrgsAcct As CashAccount38
    
    Private _chrgsAcctAgt As BranchAndFinancialInstitutionIdentification6
    
    Private _cdtTrfTxInf As List(Of CreditTransferTransaction34)
    
    Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer
    
    ''' <summary>
    ''' Validation requires 1 to 35 characters. Required also rejects an empty string, so "" or a
    ''' 36-character id fails. Nothing is enforced when the object is only serialized.
    ''' </summary>
    <System.ComponentModel.DataAnnotations.Required(),  _
     System.ComponentModel.DataAnnotations.MinLength(1),  _
     System.ComponentModel.DataAnnotations.MaxLength(35),  _
     System.ComponentModel.DataAnnotations.StringLength(35, MinimumLength:=1)>  _
    Public Property PmtInfId() As String
        Get
            Return Me._pmtInfId
        End Get
        Set
            Me._pmtInfId = value
        End Set
    End Property
    
    ''' <summary>
    ''' Required can never fail here, because an enum is a value type and cannot be Nothing.
    ''' </summary>
    <System.ComponentModel.DataAnnotations.Required>  _
    Public Property PmtMtd() As PaymentMethod3Code
        Get
            Return Me._pmtMtd
        End Get
        Set
            Me._pmtMtd = value
        End Set
    End Property
    
    ''' <summary>
    ''' This class has no matching Specified flags, so value-type members are always written: false
    ''' still produces a BtchBookg element. The same holds for CtrlSum, PoolgAdjstmntDt and ChrgBr,
    ''' which appear with their default values when left unset.
    ''' </summary>
    Public Property BtchBookg() As Boolean
        Get
            Return Me._btchBookg
        End Get
        Set
            Me._btchBookg = value
        End Set
    End Property
    
    ''' <summary>
    ''' The pattern must match the whole string. "3" and "012" pass, while "1,000" or a 16-digit
    ''' count fail. A null value passes, because the attribute does not check it.
    ''' </summary>
    <System.ComponentModel.DataAnnotations.RegularExpression("[0-9]{1,15}")>  _
    Public Property NbOfTxs() As String
        Get
            Return Me._nbOfTxs
        End Get
        Set
            Me._nbOfTxs = value
        End Set
    End Property
    
    Public Property CtrlSum() As Decimal
        Get
            Return Me._ctrlSum
        End Get
        Set
            Me._ctrlSum = value
        End Set
    End Property
    
    Public Property PmtTpInf() As PaymentTypeInformation26
        Get
            Return Me._pmtTpInf
        End Get
        Set
            Me._pmtTpInf = value
        End Set
    End Property
    
    ''' <summary>
    ''' Required on a reference type only checks for Nothing. The inner Item and ItemElementName are
    ''' not validated here.
    ''' </summary>
    <System.ComponentModel.DataAnnotations.Required>  _
    Public Property ReqdExctnDt() As DateAndDateTime2Choice
        Get
            Return Me._reqdExctnDt
        End Get
        Set
            Me._reqdExctnDt = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written in xs:date form, so any time part in the value is dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property PoolgAdjstmntDt() As Date
        Get
            Return Me._poolgAdjstmntDt
        End Get
        Set
            Me._poolgAdjstmntDt = value
        End Set
    End Property
    
    ''' <summary>
    ''' Dbtr, DbtrAcct and DbtrAgt are the required parties. Validation fails when any of them is
    ''' Nothing.
    ''' </summary>
    <System.ComponentModel.DataAnnotations.Required>  _
    Public Property Dbtr() As PartyIdentification135
        Get
            Return Me._dbtr
        End Get
        Set
            Me._dbtr = value
        End Set
    End Property
    
    <System.ComponentModel.DataAnnotations.Required>  _
    Public Property DbtrAcct() As CashAccount38
        Get
            Return Me._dbtrAcct
        End Get
        Set
            Me._dbtrAcct = value
        End Set
    End Property
    
    <System.ComponentModel.DataAnnotations.Required>  _
    Public Property DbtrAgt() As BranchAndFinancialInstitutionIdentification6
        Get
            Return Me._dbtrAgt
        End Get
        Set
            Me._dbtrAgt = value
        End Set
    End Property
    
    Public Property DbtrAgtAcct() As CashAccount38
        Get
            Return Me._dbtrAgtAcct
        End Get
        Set
            Me._dbtrAgtAcct = value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional, but when set it must be 1 to 140 characters. A null value passes these checks.
    ''' </summary>
    <System.ComponentModel.DataAnnotations.MinLength(1),  _
     System.ComponentModel.DataAnnotations.MaxLength(140),  _
     System.ComponentModel.DataAnnotations.StringLength(140, MinimumLength:=1)>  _
    Public Property InstrForDbtrAgt() As String
        Get
            Return Me._instrForDbtrAgt
        End Get
        Set
            Me._instrForDbtrAgt = value
        End Set
    End Property
    
    Public Property UltmtDbtr() As PartyIdentification135
        Get
            Return Me._ultmtDbtr
        End Get
        Set
            Me._ultmtDbtr = value
        End Set
    End Property
    
    Public Property ChrgBr() As ChargeBearerType1Code
        Get
            Return Me._chrgBr
        End Get
        Set
            Me._chrgBr = value
        End Set
    End Property
    
    Public Property ChrgsAcct() As CashAccount38
        Get
            Return Me._chrgsAcct
        End Get
        Set
            Me._chrgsAcct = value
        End Set
    End Property
    
    Public Property ChrgsAcctAgt() As BranchAndFinancialInstitutionIdentification6
        Get
            Return Me._chrgsAcctAgt
        End Get
        Set
            Me._chrgsAcctAgt = value
        End Set
    End Property
    
    ''' <summary>
    ''' With no XmlArray attribute, the items are written as repeated CdtTrfTxInf sibling elements
    ''' with no wrapper, and a Nothing list writes none. Required accepts an empty list, since it
    ''' only rejects Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CdtTrfTxInf"),  _
     System.ComponentModel.DataAnnotations.Required>  _
    Public Property CdtTrfTxInf() As List(Of CreditTransferTransaction34)
        Get
            Return Me._cdtTrfTxInf
        End Get
        Set
            Me._cdtTrfTxInf = value
        End Set
    End Property
    
    ''' <summary>
    ''' Built on the first read and reused for later calls.
    ''' </summary>
    Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
        Get
            If (PaymentInstruction30._serializerXml Is Nothing) Then
                PaymentInstruction30._serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(PaymentInstruction30))
            End If
            Return PaymentInstruction30._serializerXml
        End Get
    End Property
End Class

End Namespace
