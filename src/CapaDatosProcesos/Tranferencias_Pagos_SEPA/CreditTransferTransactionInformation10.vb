Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Datos relacionados con la transacción de adeudo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class CreditTransferTransactionInformation10

    ''' <summary>
    ''' Every reference member left Nothing is omitted from the XML, so only the parts that are set
    ''' appear in the transaction.
    ''' </summary>
    Private _pmtId As PaymentIdentification1

    ''' <summary>
    ''' PmtTpInf is a single nested object. Nothing drops the whole payment type block.
    ''' </summary>
    Private _pmtTpInf As PaymentTypeInformation19

    ''' <summary>
    ''' Amt and XchgRateInf are set independently. Nothing in this class ties the rate to the
    ''' amount's currency.
    ''' </summary>
    Private _amt As AmountType3Choice

    Private _xchgRateInf As ExchangeRateInformation1

    Private _chrgBr As ChargeBearerType1Code

    ''' <summary>
    ''' ChqInstr is written only when set. The rest of the transaction is unaffected when it is
    ''' Nothing.
    ''' </summary>
    Private _chqInstr As Cheque6

    ''' <summary>
    ''' UltmtDbtr, Cdtr and UltmtCdtr share PartyIdentification32 but are distinct parties. Each is
    ''' omitted when Nothing.
    ''' </summary>
    Private _ultmtDbtr As PartyIdentification32

    ''' <summary>
    ''' The three intermediary agents are separate members, each paired with its own account:
    ''' IntrmyAgt1Acct belongs to IntrmyAgt1, and likewise for 2 and 3.
    ''' </summary>
    Private _intrmyAgt1 As BranchAndFinancialInstitutionIdentification4

    ''' <summary>
    ''' Nothing here links an agent to its account. An account can be set without its agent, and
    ''' each is written or omitted on its own.
    ''' </summary>
    Private _intrmyAgt1Acct As CashAccount16

    Private _intrmyAgt2 As BranchAndFinancialInstitutionIdentification4

    Private _intrmyAgt2Acct As CashAccount16

    Private _intrmyAgt3 As BranchAndFinancialInstitutionIdentification4

    Private _intrmyAgt3Acct As CashAccount16

    ''' <summary>
    ''' CdtrAgt and CdtrAgtAcct describe the beneficiary's entity. CdtrAcct is the beneficiary's own
    ''' account and is a separate CashAccount16 instance.
    ''' </summary>
    Private _cdtrAgt As BranchAndFinancialInstitutionIdentification4

    Private _cdtrAgtAcct As CashAccount16

    Private _cdtr As PartyIdentification32

    Private _cdtrAcct As CashAccount16

    Private _ultmtCdtr As PartyIdentification32

    ''' <summary>
    ''' Each InstructionForCreditorAgent1 becomes its own InstrForCdtrAgt element with no wrapper. A
    ''' null or empty list writes none.
    ''' </summary>
    Private _instrForCdtrAgt As List(Of InstructionForCreditorAgent1)

    ''' <summary>
    ''' InstrForDbtrAgt is a plain string of 1 to 140 characters. The creditor-side instructions, by
    ''' contrast, are a list of coded entries.
    ''' </summary>
    Private _instrForDbtrAgt As String

    ''' <summary>
    ''' Purp is a choice that writes either Cd or Prtry. Nothing leaves it out.
    ''' </summary>
    Private _purp As Purpose2Choice

    ''' <summary>
    ''' Each RegulatoryReporting3 is written as a separate RgltryRptg element directly under the
    ''' transaction.
    ''' </summary>
    Private _rgltryRptg As List(Of RegulatoryReporting3)

    ''' <summary>
    ''' Tax is a single object. Nothing omits all tax information.
    ''' </summary>
    Private _tax As TaxInformation3

    ''' <summary>
    ''' RltdRmtInf entries repeat as flat elements. A null or empty list writes nothing.
    ''' </summary>
    Private _rltdRmtInf As List(Of RemittanceLocation2)

    ''' <summary>
    ''' RmtInf is a single object, omitted when Nothing.
    ''' </summary>
    Private _rmtInf As RemittanceInformation5

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Datos de identificación del adeudo.
    ''' </summary>
    Public Property PmtId() As PaymentIdentification1
        Get
            Return Me._pmtId
        End Get
        Set(value As PaymentIdentification1)
            Me._pmtId = value
        End Set
    End Property

    ''' <summary>
    ''' Contiene únicamente información referente al tipo de instrucción de pago. Nivel de servicio en el campo 0041.
    ''' </summary>
    Public Property PmtTpInf() As PaymentTypeInformation19
        Get
            Return Me._pmtTpInf
        End Get
        Set(value As PaymentTypeInformation19)
            Me._pmtTpInf = value
        End Set
    End Property

    ''' <summary>
    ''' Importe de la transacción. Importe total del adeudo.
    ''' </summary>
    Public Property Amt() As AmountType3Choice
        Get
            Return Me._amt
        End Get
        Set(value As AmountType3Choice)
            Me._amt = value
        End Set
    End Property

    ''' <summary>
    ''' Dados del cambio.
    ''' </summary>
    Public Property XchgRateInf() As ExchangeRateInformation1
        Get
            Return Me._xchgRateInf
        End Get
        Set(value As ExchangeRateInformation1)
            Me._xchgRateInf = value
        End Set
    End Property

    ''' <summary>
    ''' Dados relacionados con el cheque.
    ''' </summary>
    Public Property ChqInstr() As Cheque6
        Get
            Return Me._chqInstr
        End Get
        Set(value As Cheque6)
            Me._chqInstr = value
        End Set
    End Property

    ''' <summary>
    ''' Deudor último.
    ''' </summary>
    Public Property UltmtDbtr() As PartyIdentification32
        Get
            Return Me._ultmtDbtr
        End Get
        Set(value As PartyIdentification32)
            Me._ultmtDbtr = value
        End Set
    End Property

    ''' <summary>
    ''' Entidad primer intermediaria.
    ''' </summary>
    Public Property IntrmyAgt1() As BranchAndFinancialInstitutionIdentification4
        Get
            Return Me._intrmyAgt1
        End Get
        Set(value As BranchAndFinancialInstitutionIdentification4)
            Me._intrmyAgt1 = value
        End Set
    End Property

    ''' <summary>
    ''' Datos de la cuenta de la primera entidad intermediaria.
    ''' </summary>
    Public Property IntrmyAgt1Acct() As CashAccount16
        Get
            Return Me._intrmyAgt1Acct
        End Get
        Set(value As CashAccount16)
            Me._intrmyAgt1Acct = value
        End Set
    End Property

    ''' <summary>
    ''' Entidad segunda intermediaria
    ''' </summary>
    Public Property IntrmyAgt2() As BranchAndFinancialInstitutionIdentification4
        Get
            Return Me._intrmyAgt2
        End Get
        Set(value As BranchAndFinancialInstitutionIdentification4)
            Me._intrmyAgt2 = value
        End Set
    End Property

    ''' <summary>
    ''' Datos de la cuenta de la segunda entidad intermediaria.
    ''' </summary>
    Public Property IntrmyAgt2Acct() As CashAccount16
        Get
            Return Me._intrmyAgt2Acct
        End Get
        Set(value As CashAccount16)
            Me._intrmyAgt2Acct = value
        End Set
    End Property

    ''' <summary>
    ''' Entidad tercer intermediaria
    ''' </summary>
    Public Property IntrmyAgt3() As BranchAndFinancialInstitutionIdentification4
        Get
            Return Me._intrmyAgt3
        End Get
        Set(value As BranchAndFinancialInstitutionIdentification4)
            Me._intrmyAgt3 = value
        End Set
    End Property

    ''' <summary>
    ''' Datos de la cuenta de la tercera entidad intermediaria.
    ''' </summary>
    Public Property IntrmyAgt3Acct() As CashAccount16
        Get
            Return Me._intrmyAgt3Acct
        End Get
        Set(value As CashAccount16)
            Me._intrmyAgt3Acct = value
        End Set
    End Property

    ''' <summary>
    ''' Entidad del beneficiario.
    ''' </summary>
    Public Property CdtrAgt() As BranchAndFinancialInstitutionIdentification4
        Get
            Return Me._cdtrAgt
        End Get
        Set(value As BranchAndFinancialInstitutionIdentification4)
            Me._cdtrAgt = value
        End Set
    End Property

    ''' <summary>
    ''' Datos de la cuenta de la entidad del beneficiario.
    ''' </summary>
    Public Property CdtrAgtAcct() As CashAccount16
        Get
            Return Me._cdtrAgtAcct
        End Get
        Set(value As CashAccount16)
            Me._cdtrAgtAcct = value
        End Set
    End Property

    ''' <summary>
    ''' Beneficiario.
    ''' </summary>
    Public Property Cdtr() As PartyIdentification32
        Get
            Return Me._cdtr
        End Get
        Set(value As PartyIdentification32)
            Me._cdtr = value
        End Set
    End Property

    ''' <summary>
    ''' Cuenta del beneficiario.
    ''' </summary>
    Public Property CdtrAcct() As CashAccount16
        Get
            Return Me._cdtrAcct
        End Get
        Set(value As CashAccount16)
            Me._cdtrAcct = value
        End Set
    End Property

    ''' <summary>
    ''' Beneficiario último.
    ''' </summary>
    Public Property UltmtCdtr() As PartyIdentification32
        Get
            Return Me._ultmtCdtr
        End Get
        Set(value As PartyIdentification32)
            Me._ultmtCdtr = value
        End Set
    End Property

    ''' <summary>
    ''' Instrucción adiciona para el beneficiario
    ''' </summary>
    <XmlElementAttribute("InstrForCdtrAgt")> _
    Public Property InstrForCdtrAgt() As List(Of InstructionForCreditorAgent1)
        Get
            Return Me._instrForCdtrAgt
        End Get
        Set(value As List(Of InstructionForCreditorAgent1))
            Me._instrForCdtrAgt = value
        End Set
    End Property

    ''' <summary>
    ''' Instrucción a la entidad pagadora para que tome en cuenta en el momento de realizar el pago. No se limita a identificadores SWIFT (DraftPayment, HoldPayment). Opcional.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(140)> _
    <StringLengthAttribute(140, MinimumLength:=1)> _
    Public Property InstrForDbtrAgt() As String
        Get
            Return Me._instrForDbtrAgt
        End Get
        Set(value As String)
            Me._instrForDbtrAgt = value
        End Set
    End Property

    ''' <summary>
    ''' Propósito del adeudo bancario.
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
    ''' Dados administrativos de la transacción.
    ''' </summary>
    <XmlElementAttribute("RgltryRptg")> _
    Public Property RgltryRptg() As List(Of RegulatoryReporting3)
        Get
            Return Me._rgltryRptg
        End Get
        Set(value As List(Of RegulatoryReporting3))
            Me._rgltryRptg = value
        End Set
    End Property

    ''' <summary>
    ''' Información fiscal de la transacción.
    ''' </summary>
    Public Property Tax() As TaxInformation3
        Get
            Return Me._tax
        End Get
        Set(value As TaxInformation3)
            Me._tax = value
        End Set
    End Property

    ''' <summary>
    ''' Datos de la transacción que se utilizan para identificar las diferentes partidas. Opcional.
    ''' </summary>
    <XmlElementAttribute("RltdRmtInf")> _
    Public Property RltdRmtInf() As List(Of RemittanceLocation2)
        Get
            Return Me._rltdRmtInf
        End Get
        Set(value As List(Of RemittanceLocation2))
            Me._rltdRmtInf = value
        End Set
    End Property

    ''' <summary>
    ''' Información del envío
    ''' </summary>
    Public Property RmtInf() As RemittanceInformation5
        Get
            Return Me._rmtInf
        End Get
        Set(value As RemittanceInformation5)
            Me._rmtInf = value
        End Set
    End Property

End Class

End Namespace
