' Maps a Transaction XML document to and from objects through XmlSerializer.
' UniversalIxverentedTransactionERP is the root, and each nested class becomes a child element.
' Simple values are written as XML attributes where the property carries XmlAttribute, and as
' child elements where it does not. Every accessor only reads or writes its backing field, so
' nothing here validates, computes or copies data. A caller either fills the graph and serializes
' it, or deserializes XML and reads the graph back. Arrays become a wrapper element named after
' the property holding one item element per entry, and several classes (CProductERP, CTaxERP,
' CCommentERP, CPublicAdministration) are reused at different depths under different element
' names.
Imports CapaDatosProcesos.Voxel
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Voxel

''' <summary>
''' Serializable lets runtime formatters persist the private fields, so field names matter there,
''' while XmlSerializer works from the public properties, so property names matter for XML. XmlRoot
''' fixes the document element to Transaction in no namespace, so the class name never shows in the
''' XML. IsNullable makes a Nothing root serialize as a Transaction element carrying xsi:nil="true".
''' DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlRootAttribute("Transaction", [Namespace]:="", IsNullable:=True)>  _
Public Class UniversalIxverentedTransactionERP
    
    ''' <summary>
    ''' Starts as Nothing, like every reference field in this class, and the serializer leaves out
    ''' the GeneralData element entirely while it stays Nothing.
    ''' </summary>
    Private generalDataField As CGeneralDataERP
    
    ''' <summary>
    ''' Supplier and Client are written as &lt;Supplier&gt; and &lt;Client&gt; child elements named
    ''' after their properties, and each is omitted while Nothing.
    ''' </summary>
    Private supplierField As CSupplierERP
    
    Private clientField As CClientERP
    
    ''' <summary>
    ''' Array fields such as this hold the exact array a caller assigned, and nothing resizes it. To
    ''' add an entry, build a new array and assign it through the property.
    ''' </summary>
    Private customersField() As CCustomerERP
    
    ''' <summary>
    ''' This is one of five CMessageAgentERP fields, with Sender, Receiver, SenderCenter and
    ''' ReceiverCenter. The shared type is written under each property's own element name, so the
    ''' same class yields &lt;RealSender&gt;, &lt;Sender&gt; and so on.
    ''' </summary>
    Private realSenderField As CMessageAgentERP
    
    Private commentsField() As CCommentERP
    
    Private referencesField() As CReferenceERP
    
    ''' <summary>
    ''' Line items of the transaction. CProductERP is also the type of the accepted and rejected
    ''' lines in CTransactionACKERP, so a change to CProductERP alters all three places.
    ''' </summary>
    Private productListField() As CProductERP
    
    ''' <summary>
    ''' Document-level discounts. The same CDiscountERP class carries per-line discounts in
    ''' CProductERP.Discounts.
    ''' </summary>
    Private globalDiscountsField() As CDiscountERP
    
    ''' <summary>
    ''' CTaxERP is shared by this summary, by each product's Taxes and by each discount's
    ''' DiscountTaxes, so one change to that class affects every tax in the document.
    ''' </summary>
    Private taxSummaryField() As CTaxERP
    
    Private feesSummaryField() As CFeeERP
    
    Private dueDatesField() As CDueDateERP
    
    Private totalSummaryField As CTotalSummaryERP
    
    Private pOACKField As CPOACKERP
    
    ''' <summary>
    ''' Written as a &lt;ReturnReceipt&gt; element even though its type is CSysReceiptERP, because
    ''' element names follow property names, not type names.
    ''' </summary>
    Private returnReceiptField As CSysReceiptERP
    
    Private userListField() As CUserERP
    
    Private attachmentsField() As CAttachmentERP
    
    Private senderField As CMessageAgentERP
    
    Private receiverField As CMessageAgentERP
    
    Private senderCenterField As CMessageAgentERP
    
    Private receiverCenterField As CMessageAgentERP
    
    ''' <summary>
    ''' Acknowledgement block holding accepted and rejected product lines; its layout is set by
    ''' CTransactionACKERP.
    ''' </summary>
    Private transactionACKField As CTransactionACKERP
    
    Private paymentListField() As CPaymentERP
    
    ''' <summary>
    ''' Transaction-level guests. Each CRoomERP also carries its own GuestList, and the two are
    ''' independent arrays that nothing here keeps in step.
    ''' </summary>
    Private guestListField() As CGuestERP
    
    Private roomListField() As CRoomERP
    
    ''' <summary>
    ''' Extra identities for the transaction, whose items are written under the element name
    ''' CGeneralIdentity set on the property.
    ''' </summary>
    Private additionalRecipientsField() As CGeneralIdentityERP
    
    Private commissionField As CCommissionERP
    
    ''' <summary>
    ''' The getter returns the stored object itself, so changes made through the returned reference
    ''' appear in the next serialization without reassigning.
    ''' </summary>
    Public Property GeneralData As CGeneralDataERP
        Get
            Return Me.generalDataField
        End Get
        Set
            Me.generalDataField = Value
        End Set
    End Property
    
    Public Property Supplier As CSupplierERP
        Get
            Return Me.supplierField
        End Get
        Set
            Me.supplierField = Value
        End Set
    End Property
    
    Public Property Client As CClientERP
        Get
            Return Me.clientField
        End Get
        Set
            Me.clientField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayItem names each entry, so two customers serialize as &lt;Customers&gt;&lt;Customer
    ''' .../&gt;&lt;Customer .../&gt;&lt;/Customers&gt;. A Nothing array drops the wrapper, while a
    ''' zero-length array still writes an empty &lt;Customers /&gt; element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Customer")>
    Public Property Customers As CCustomerERP()
        Get
            Return Me.customersField
        End Get
        Set
            Me.customersField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Single optional element, omitted while Nothing. After deserializing, it is a separate object
    ''' from Sender even when both carry the same values.
    ''' </summary>
    Public Property RealSender As CMessageAgentERP
        Get
            Return Me.realSenderField
        End Get
        Set
            Me.realSenderField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Entries here use the element name Comment, while the same CCommentERP class is written as
    ''' Remark inside CRoomERP and CProductERP. The serializer matches by element name, so Remark
    ''' items at this level would not fill this array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Comment")>
    Public Property Comments As CCommentERP()
        Get
            Return Me.commentsField
        End Get
        Set
            Me.commentsField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as &lt;References&gt;&lt;Reference .../&gt;&lt;/References&gt;. CProductERP has an
    ''' identically shaped References list for per-line references.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Reference")>
    Public Property References As CReferenceERP()
        Get
            Return Me.referencesField
        End Get
        Set
            Me.referencesField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Items are written as &lt;Product&gt; elements inside &lt;ProductList&gt;. Deserializing
    ''' keeps document order, so index 0 is the first Product in the file.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Product")>
    Public Property ProductList As CProductERP()
        Get
            Return Me.productListField
        End Get
        Set
            Me.productListField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A &lt;GlobalDiscounts&gt; wrapper with &lt;Discount&gt; items, the same item name that
    ''' CProductERP.Discounts uses at line level.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Discount")>
    Public Property GlobalDiscounts As CDiscountERP()
        Get
            Return Me.globalDiscountsField
        End Get
        Set
            Me.globalDiscountsField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as &lt;TaxSummary&gt;&lt;Tax .../&gt;&lt;/TaxSummary&gt;. The entries are stored as
    ''' supplied and are not recomputed from the per-product Taxes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Tax")>
    Public Property TaxSummary As CTaxERP()
        Get
            Return Me.taxSummaryField
        End Get
        Set
            Me.taxSummaryField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A &lt;FeesSummary&gt; wrapper of &lt;Fee&gt; items. Like the tax summary, nothing derives it
    ''' from the per-product Fees.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee")>
    Public Property FeesSummary As CFeeERP()
        Get
            Return Me.feesSummaryField
        End Get
        Set
            Me.feesSummaryField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A &lt;DueDates&gt; wrapper of &lt;DueDate&gt; items, kept in the order the caller supplies
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("DueDate")>
    Public Property DueDates As CDueDateERP()
        Get
            Return Me.dueDatesField
        End Get
        Set
            Me.dueDatesField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Single optional &lt;TotalSummary&gt; element. Its figures are taken as given and are not
    ''' checked against the product lines.
    ''' </summary>
    Public Property TotalSummary As CTotalSummaryERP
        Get
            Return Me.totalSummaryField
        End Get
        Set
            Me.totalSummaryField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a &lt;POACK&gt; element, matching the property name exactly, and omitted while
    ''' Nothing.
    ''' </summary>
    Public Property POACK As CPOACKERP
        Get
            Return Me.pOACKField
        End Get
        Set
            Me.pOACKField = Value
        End Set
    End Property
    
    Public Property ReturnReceipt As CSysReceiptERP
        Get
            Return Me.returnReceiptField
        End Get
        Set
            Me.returnReceiptField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A &lt;UserList&gt; wrapper holding one &lt;User&gt; element per array entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("User")>
    Public Property UserList As CUserERP()
        Get
            Return Me.userListField
        End Get
        Set
            Me.userListField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike most lists here, the item name keeps the class prefix, so attachments are written as
    ''' &lt;Attachments&gt;&lt;CAttachment .../&gt;&lt;/Attachments&gt;. Incoming XML must use the
    ''' same CAttachment name to fill the array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CAttachment")>
    Public Property Attachments As CAttachmentERP()
        Get
            Return Me.attachmentsField
        End Get
        Set
            Me.attachmentsField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Sender, Receiver, SenderCenter and ReceiverCenter all hold CMessageAgentERP. One instance
    ''' assigned to two of them is written twice, once under each element name, and comes back as
    ''' two separate objects after deserializing.
    ''' </summary>
    Public Property Sender As CMessageAgentERP
        Get
            Return Me.senderField
        End Get
        Set
            Me.senderField = Value
        End Set
    End Property
    
    Public Property Receiver As CMessageAgentERP
        Get
            Return Me.receiverField
        End Get
        Set
            Me.receiverField = Value
        End Set
    End Property
    
    Public Property SenderCenter As CMessageAgentERP
        Get
            Return Me.senderCenterField
        End Get
        Set
            Me.senderCenterField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other message-agent properties, it is left out of the XML while Nothing.
    ''' </summary>
    Public Property ReceiverCenter As CMessageAgentERP
        Get
            Return Me.receiverCenterField
        End Get
        Set
            Me.receiverCenterField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Single &lt;TransactionACK&gt; child element, omitted while Nothing.
    ''' </summary>
    Public Property TransactionACK As CTransactionACKERP
        Get
            Return Me.transactionACKField
        End Get
        Set
            Me.transactionACKField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A &lt;PaymentList&gt; wrapper of &lt;Payment&gt; entries. Each payment's Action is a child
    ''' element, while its other values are attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Payment")>
    Public Property PaymentList As CPaymentERP()
        Get
            Return Me.paymentListField
        End Get
        Set
            Me.paymentListField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as &lt;GuestList&gt;&lt;Guest .../&gt;&lt;/GuestList&gt; directly under Transaction.
    ''' CRoomERP.GuestList uses the same shape one level down.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Guest")>
    Public Property GuestList As CGuestERP()
        Get
            Return Me.guestListField
        End Get
        Set
            Me.guestListField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A &lt;RoomList&gt; wrapper of &lt;Room&gt; entries, each of which can nest guests,
    ''' supplements, contracts, remarks, rates and discounts.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Room")>
    Public Property RoomList As CRoomERP()
        Get
            Return Me.roomListField
        End Get
        Set
            Me.roomListField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The item element is named CGeneralIdentity, so each recipient appears as
    ''' &lt;AdditionalRecipients&gt;&lt;CGeneralIdentity PrimaryCode="..." SecondaryCode="..."
    ''' /&gt;&lt;/AdditionalRecipients&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CGeneralIdentity")>
    Public Property AdditionalRecipients As CGeneralIdentityERP()
        Get
            Return Me.additionalRecipientsField
        End Get
        Set
            Me.additionalRecipientsField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Single optional &lt;Commission&gt; element whose values are all attributes, omitted while
    ''' Nothing.
    ''' </summary>
    Public Property Commission As CCommissionERP
        Get
            Return Me.commissionField
        End Get
        Set
            Me.commissionField = Value
        End Set
    End Property
End Class

''' <summary>
''' Header data of the transaction. DigitallyCertified, PublicAdministration, Incoterms and
''' LegalProperties_POR are child elements, and every other property is an attribute of
''' &lt;GeneralData&gt;. The class has no XmlRoot, so inside a transaction its element name comes
''' from the GeneralData property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CGeneralDataERP
    
    ''' <summary>
    ''' A Boolean, so unlike the reference fields it can't be Nothing. It defaults to False and is
    ''' always written.
    ''' </summary>
    Private digitallyCertifiedField As Boolean
    
    ''' <summary>
    ''' CPublicAdministration is also held per line by CProductERP, so both levels share one layout.
    ''' </summary>
    Private publicAdministrationField As CPublicAdministration
    
    Private incotermsField As clsIncoterms
    
    Private legalProperties_PORField As CLegalProperties_POR
    
    ''' <summary>
    ''' Every String field from here on backs an XML attribute. A Nothing value leaves the attribute
    ''' out, while an empty string still writes the attribute with no text.
    ''' </summary>
    Private refField As String
    
    Private typeField As String
    
    ''' <summary>
    ''' The date is kept as text, so whatever format the caller writes appears in the XML, and
    ''' nothing is parsed on read.
    ''' </summary>
    Private dateField As String
    
    Private currencyField As String
    
    Private contractField As String
    
    Private conceptField As String
    
    Private beginDateField As String
    
    Private endDateField As String
    
    Private beginTimeField As String
    
    Private endTimeField As String
    
    Private serviceTypeField As String
    
    Private deliveryAddrIDField As String
    
    Private taxIncludedField As String
    
    Private pDFFileField As String
    
    Private nCFField As String
    
    Private onlyArchiveField As Boolean
    
    Private languageField As String
    
    Private downloadPdfUrlField As String
    
    Private totalTypeField As String
    
    Private sellingDateField As String
    
    Private extDigitallyCertifiedField As String
    
    Private costCenterField As String
    
    Private taxOperationTypeField As String
    
    Private originCountryField As String
    
    Private destinationCountryField As String
    
    Private originCityField As String
    
    Private destinationCityField As String
    
    Private containerNbrField As String
    
    Private containerTypeField As String
    
    Private taxSystemTextField As String
    
    Private exchangeRateField As String
    
    Private exchangeCurrencyField As String
    
    Private exchangeDateField As String
    
    ''' <summary>
    ''' Without XmlAttribute this is a child element,
    ''' &lt;DigitallyCertified&gt;true&lt;/DigitallyCertified&gt; or false. There is no matching
    ''' Specified member or default value, so it appears in every serialized GeneralData.
    ''' </summary>
    Public Property DigitallyCertified As Boolean
        Get
            Return Me.digitallyCertifiedField
        End Get
        Set
            Me.digitallyCertifiedField = Value
        End Set
    End Property
    
    Public Property PublicAdministration As CPublicAdministration
        Get
            Return Me.publicAdministrationField
        End Get
        Set
            Me.publicAdministrationField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an &lt;Incoterms&gt; child element and omitted while Nothing.
    ''' </summary>
    Public Property Incoterms As clsIncoterms
        Get
            Return Me.incotermsField
        End Get
        Set
            Me.incotermsField = Value
        End Set
    End Property
    
    Public Property LegalProperties_POR As CLegalProperties_POR
        Get
            Return Me.legalProperties_PORField
        End Get
        Set
            Me.legalProperties_PORField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' No name is given in XmlAttribute, so the property name Ref becomes the attribute name.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Ref As String
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Type As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets are needed because Date is a Visual Basic keyword. The serializer still uses
    ''' the plain name and writes Date="..." as the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property [Date] As String
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Currency text stored as given. ExchangeCurrency further down is a separate attribute that
    ''' nothing ties to this one.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Currency As String
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Contract As String
        Get
            Return Me.contractField
        End Get
        Set
            Me.contractField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Concept As String
        Get
            Return Me.conceptField
        End Get
        Set
            Me.conceptField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Begin and end dates and times are four separate attributes. Nothing combines them or checks
    ''' that the begin values come before the end values.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property BeginDate As String
        Get
            Return Me.beginDateField
        End Get
        Set
            Me.beginDateField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EndDate As String
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property BeginTime As String
        Get
            Return Me.beginTimeField
        End Get
        Set
            Me.beginTimeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EndTime As String
        Get
            Return Me.endTimeField
        End Get
        Set
            Me.endTimeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ServiceType As String
        Get
            Return Me.serviceTypeField
        End Get
        Set
            Me.serviceTypeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DeliveryAddrID As String
        Get
            Return Me.deliveryAddrIDField
        End Get
        Set
            Me.deliveryAddrIDField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Typed String rather than Boolean, so any text round-trips unchanged. Compare OnlyArchive,
    ''' which the serializer writes as true or false.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TaxIncluded As String
        Get
            Return Me.taxIncludedField
        End Get
        Set
            Me.taxIncludedField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PDFFile As String
        Get
            Return Me.pDFFileField
        End Get
        Set
            Me.pDFFileField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NCF As String
        Get
            Return Me.nCFField
        End Get
        Set
            Me.nCFField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean attribute is always emitted, for example OnlyArchive="false" on a fresh object.
    ''' Reading any text other than true, false, 1 or 0 makes deserialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property OnlyArchive As Boolean
        Get
            Return Me.onlyArchiveField
        End Get
        Set
            Me.onlyArchiveField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Language As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as plain text, with no URL parsing or checking.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DownloadPdfUrl As String
        Get
            Return Me.downloadPdfUrlField
        End Get
        Set
            Me.downloadPdfUrlField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TotalType As String
        Get
            Return Me.totalTypeField
        End Get
        Set
            Me.totalTypeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SellingDate As String
        Get
            Return Me.sellingDateField
        End Get
        Set
            Me.sellingDateField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' A String attribute kept apart from the Boolean DigitallyCertified element. The two are
    ''' independent, and nothing keeps them consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ExtDigitallyCertified As String
        Get
            Return Me.extDigitallyCertifiedField
        End Get
        Set
            Me.extDigitallyCertifiedField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CostCenter As String
        Get
            Return Me.costCenterField
        End Get
        Set
            Me.costCenterField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TaxOperationType As String
        Get
            Return Me.taxOperationTypeField
        End Get
        Set
            Me.taxOperationTypeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property OriginCountry As String
        Get
            Return Me.originCountryField
        End Get
        Set
            Me.originCountryField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DestinationCountry As String
        Get
            Return Me.destinationCountryField
        End Get
        Set
            Me.destinationCountryField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property OriginCity As String
        Get
            Return Me.originCityField
        End Get
        Set
            Me.originCityField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DestinationCity As String
        Get
            Return Me.destinationCityField
        End Get
        Set
            Me.destinationCityField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ContainerNbr As String
        Get
            Return Me.containerNbrField
        End Get
        Set
            Me.containerNbrField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ContainerType As String
        Get
            Return Me.containerTypeField
        End Get
        Set
            Me.containerTypeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TaxSystemText As String
        Get
            Return Me.taxSystemTextField
        End Get
        Set
            Me.taxSystemTextField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The rate is kept as text, so a value like 1.0850 is written exactly as supplied. Callers
    ''' that compute with it must parse it themselves and choose the culture.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ExchangeRate As String
        Get
            Return Me.exchangeRateField
        End Get
        Set
            Me.exchangeRateField = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ExchangeCurrency As String
        Get
            Return Me.exchangeCurrencyField
        End Get
        Set
            Me.exchangeCurrencyField = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored apart from the header Date, with no parsing or comparison between the two.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ExchangeDate As String
        Get
            Return Me.exchangeDateField
        End Get
        Set
            Me.exchangeDateField = Value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper whose only content is the ESP child element. With ESP Nothing, an existing instance
''' still serializes as an empty &lt;PublicAdministration /&gt; element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CPublicAdministration
    
    Private eSPField As CPublicAdministration_ESP
    
    Public Property ESP As CPublicAdministration_ESP
        Get
            Return Me.eSPField
        End Get
        Set
            Me.eSPField = Value
        End Set
    End Property
End Class

''' <summary>
''' None of this class's properties carries XmlAttribute, so all six values are written as child
''' elements, for example
''' &lt;ESP&gt;&lt;File&gt;...&lt;/File&gt;&lt;Batch&gt;...&lt;/Batch&gt;&lt;/ESP&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CPublicAdministration_ESP
    
    ''' <summary>
    ''' Each field here that is Nothing leaves out its child element instead of writing an empty
    ''' one.
    ''' </summary>
    Private fileField As String
    
    Private batchField As String
    
    Private certificationNumberField As String
    
    Private certificationTypeField As String
    
    Private certificationDateField As String
    
    Private certificationEffectiveDateField As String
    
    Public Property File As String
        Get
            Return Me.fileField
        End Get
        Set
            Me.fileField = Value
        End Set
    End Property
    
    Public Property Batch As String
        Get
            Return Me.batchField
        End Get
        Set
            Me.batchField = Value
        End Set
    End Property
    
    Public Property CertificationNumber As String
        Get
            Return Me.certificationNumberField
        End Get
        Set
            Me.certificationNumberField = Value
        End Set
    End Property
    
    Public Property CertificationType As String
        Get
            Return Me.certificationTypeField
        End Get
        Set
            Me.certificationTypeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Dates are strings here as well, and CertificationDate and CertificationEffectiveDate are
    ''' neither parsed nor compared.
    ''' </summary>
    Public Property CertificationDate As String
        Get
            Return Me.certificationDateField
        End Get
        Set
            Me.certificationDateField = Value
        End Set
    End Property
    
    Public Property CertificationEffectiveDate As String
        Get
            Return Me.certificationEffectiveDateField
        End Get
        Set
            Me.certificationEffectiveDateField = Value
        End Set
    End Property
End Class

''' <summary>
''' Five String attributes on one &lt;Commission&gt; element. Base, rate and amount are independent
''' text, so the tax amount is not computed from base times rate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CCommissionERP
    
    Private comisionInformativaField As String
    
    Private comisionInformativaBaseImponibleField As String
    
    Private comisionInformativaTipoImpuestoField As String
    
    Private comisionInformativaTasaImpuestoField As String
    
    Private comisionInformativaImporteImpuestoField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ComisionInformativa As String
        Get
            Return Me.comisionInformativaField
        End Get
        Set
            Me.comisionInformativaField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ComisionInformativaBaseImponible As String
        Get
            Return Me.comisionInformativaBaseImponibleField
        End Get
        Set
            Me.comisionInformativaBaseImponibleField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ComisionInformativaTipoImpuesto As String
        Get
            Return Me.comisionInformativaTipoImpuestoField
        End Get
        Set
            Me.comisionInformativaTipoImpuestoField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ComisionInformativaTasaImpuesto As String
        Get
            Return Me.comisionInformativaTasaImpuestoField
        End Get
        Set
            Me.comisionInformativaTasaImpuestoField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ComisionInformativaImporteImpuesto As String
        Get
            Return Me.comisionInformativaImporteImpuestoField
        End Get
        Set
            Me.comisionInformativaImporteImpuestoField = Value
        End Set
    End Property
End Class

''' <summary>
''' A pair of code attributes, used for the items of the transaction's AdditionalRecipients list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CGeneralIdentityERP
    
    Private primaryCodeField As String
    
    Private secondaryCodeField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PrimaryCode As String
        Get
            Return Me.primaryCodeField
        End Get
        Set
            Me.primaryCodeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SecondaryCode As String
        Get
            Return Me.secondaryCodeField
        End Get
        Set
            Me.secondaryCodeField = Value
        End Set
    End Property
End Class

''' <summary>
''' Room-level discount entry, held by CRoomERP.DiscountList as &lt;Discount&gt; items. It shares
''' that element name with CDiscountERP but is a different class, with adult and child counts
''' instead of a tax list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CDiscountRoomERP
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Counts are strings, so "2" and "02" are each kept verbatim, and no range check applies.
    ''' </summary>
    Private adultsNumberField As String
    
    Private childrenNumberField As String
    
    Private amountField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property AdultsNumber As String
        Get
            Return Me.adultsNumberField
        End Get
        Set
            Me.adultsNumberField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ChildrenNumber As String
        Get
            Return Me.childrenNumberField
        End Get
        Set
            Me.childrenNumberField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Amount As String
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
End Class

''' <summary>
''' Rate line for a room, held in CRoomERP.RateList as &lt;Rate&gt; items. DateFrom and DateTo are
''' text, and nothing checks their order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CRateERP
    
    Private codeField As String
    
    Private descriptionField As String
    
    Private dateFromField As String
    
    Private dateToField As String
    
    Private amountField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Code As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DateFrom As String
        Get
            Return Me.dateFromField
        End Get
        Set
            Me.dateFromField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property DateTo As String
        Get
            Return Me.dateToField
        End Get
        Set
            Me.dateToField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Amount As String
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
End Class

''' <summary>
''' Code, name and description attributes, used for the &lt;Contract&gt; items of
''' CRoomERP.ContractList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CContractERP
    
    Private codeField As String
    
    Private nameField As String
    
    Private descriptionField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Code As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Name As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
End Class

''' <summary>
''' Has the same four attributes as CDiscountRoomERP but is a separate type, written as
''' &lt;Supplement&gt; items in CRoomERP.SupplementList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CSupplementERP
    
    Private descriptionField As String
    
    Private adultsNumberField As String
    
    Private childrenNumberField As String
    
    Private amountField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property AdultsNumber As String
        Get
            Return Me.adultsNumberField
        End Get
        Set
            Me.adultsNumberField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ChildrenNumber As String
        Get
            Return Me.childrenNumberField
        End Get
        Set
            Me.childrenNumberField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Amount As String
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
End Class

''' <summary>
''' Room booking entry. Six nested lists become child wrapper elements, and the remaining fourteen
''' strings are attributes of &lt;Room&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CRoomERP
    
    ''' <summary>
    ''' Guests of this room only, independent of the transaction-level GuestList.
    ''' </summary>
    Private guestListField() As CGuestERP
    
    Private supplementListField() As CSupplementERP
    
    Private contractListField() As CContractERP
    
    Private remarksField() As CCommentERP
    
    Private rateListField() As CRateERP
    
    Private discountListField() As CDiscountRoomERP
    
    Private roomTypeField As String
    
    Private roomTypeDescField As String
    
    Private qtyField As String
    
    ''' <summary>
    ''' GuestsNumber, AdultsNumber, ChildrenNumber and InfantsNumber are separate strings. Nothing
    ''' checks that they add up: GuestsNumber "3" with two adults and two children is stored as
    ''' given. Nothing checks them against the length of GuestList either.
    ''' </summary>
    Private guestsNumberField As String
    
    Private adultsNumberField As String
    
    Private childrenNumberField As String
    
    Private infantsNumberField As String
    
    Private checkInDateField As String
    
    Private checkOutDateField As String
    
    Private boardTypeField As String
    
    Private boardTypeDescField As String
    
    Private roomIDField As String
    
    ''' <summary>
    ''' Free text, unlike CPaymentERP.Action, which is an enum-typed child element.
    ''' </summary>
    Private actionField As String
    
    Private amountField As String
    
    ''' <summary>
    ''' Written as &lt;GuestList&gt;&lt;Guest .../&gt;&lt;/GuestList&gt; nested inside &lt;Room&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Guest")>
    Public Property GuestList As CGuestERP()
        Get
            Return Me.guestListField
        End Get
        Set
            Me.guestListField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Supplement")>
    Public Property SupplementList As CSupplementERP()
        Get
            Return Me.supplementListField
        End Get
        Set
            Me.supplementListField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Contract")>
    Public Property ContractList As CContractERP()
        Get
            Return Me.contractListField
        End Get
        Set
            Me.contractListField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' CCommentERP entries written as &lt;Remark&gt; items, the same class the transaction root
    ''' writes as &lt;Comment&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Remark")>
    Public Property Remarks As CCommentERP()
        Get
            Return Me.remarksField
        End Get
        Set
            Me.remarksField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Rate")>
    Public Property RateList As CRateERP()
        Get
            Return Me.rateListField
        End Get
        Set
            Me.rateListField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Items are named Discount but typed CDiscountRoomERP, so they carry Description,
    ''' AdultsNumber, ChildrenNumber and Amount rather than the attributes of CDiscountERP.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Discount")>
    Public Property DiscountList As CDiscountRoomERP()
        Get
            Return Me.discountListField
        End Get
        Set
            Me.discountListField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Attributes in this class omit the trailing underscore, which Visual Basic allows before a
    ''' line break. Serialization is the same as in the other classes.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property RoomType As String
        Get
            Return Me.roomTypeField
        End Get
        Set
            Me.roomTypeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property RoomTypeDesc As String
        Get
            Return Me.roomTypeDescField
        End Get
        Set
            Me.roomTypeDescField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Quantity as text with no numeric conversion, so Qty="1" and Qty="1.0" stay distinct.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Qty As String
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property GuestsNumber As String
        Get
            Return Me.guestsNumberField
        End Get
        Set
            Me.guestsNumberField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property AdultsNumber As String
        Get
            Return Me.adultsNumberField
        End Get
        Set
            Me.adultsNumberField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property ChildrenNumber As String
        Get
            Return Me.childrenNumberField
        End Get
        Set
            Me.childrenNumberField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property InfantsNumber As String
        Get
            Return Me.infantsNumberField
        End Get
        Set
            Me.infantsNumberField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Check-in and check-out are plain strings. Nothing derives a night count from them or checks
    ''' their order.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CheckInDate As String
        Get
            Return Me.checkInDateField
        End Get
        Set
            Me.checkInDateField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property CheckOutDate As String
        Get
            Return Me.checkOutDateField
        End Get
        Set
            Me.checkOutDateField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property BoardType As String
        Get
            Return Me.boardTypeField
        End Get
        Set
            Me.boardTypeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property BoardTypeDesc As String
        Get
            Return Me.boardTypeDescField
        End Get
        Set
            Me.boardTypeDescField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property RoomID As String
        Get
            Return Me.roomIDField
        End Get
        Set
            Me.roomIDField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Action As String
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Room amount as text, not summed from RateList, SupplementList or DiscountList.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Amount As String
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
End Class

''' <summary>
''' Four attribute values per guest. Age is text, so an empty or non-numeric age round-trips without
''' error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CGuestERP
    
    Private typeField As String
    
    Private firstNameField As String
    
    Private lastNameField As String
    
    Private ageField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Type As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property FirstName As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property LastName As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Age As String
        Get
            Return Me.ageField
        End Get
        Set
            Me.ageField = Value
        End Set
    End Property
End Class

''' <summary>
''' Subject and message attributes. The entry is written as Comment or Remark, depending on which
''' list holds it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CCommentERP
    
    Private subjectField As String
    
    Private msgField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Subject As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Msg As String
        Get
            Return Me.msgField
        End Get
        Set
            Me.msgField = Value
        End Set
    End Property
End Class

''' <summary>
''' Payment record whose Action is the only child element. The thirteen String values are attributes
''' of the enclosing Payment element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CPaymentERP
    
    ''' <summary>
    ''' Enum-typed, so it is never Nothing. A new CPaymentERP holds the enum value 0 until Action is
    ''' set.
    ''' </summary>
    Private actionField As ePaymentAction
    
    Private invRefField As String
    
    ''' <summary>
    ''' InvDate and InvoiceDate are two separate attributes, and nothing copies one into the other.
    ''' </summary>
    Private invDateField As String
    
    Private folioField As String
    
    Private clientRefField As String
    
    Private vendorRefField As String
    
    Private voucherField As String
    
    Private paxNameField As String
    
    ''' <summary>
    ''' Amount and Currency are independent strings. A payment of 150.00 in EUR is simply
    ''' Amount="150.00" Currency="EUR", with no conversion.
    ''' </summary>
    Private amountField As String
    
    Private currencyField As String
    
    Private paymentDateField As String
    
    Private commentField As String
    
    Private sourceTIDField As String
    
    Private invoiceDateField As String
    
    ''' <summary>
    ''' Written as a child element whose text is the enum member's name. Serializing a value with no
    ''' named member throws, and so does reading text that names no member.
    ''' </summary>
    Public Property Action As ePaymentAction
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property InvRef As String
        Get
            Return Me.invRefField
        End Get
        Set
            Me.invRefField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property InvDate As String
        Get
            Return Me.invDateField
        End Get
        Set
            Me.invDateField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Folio As String
        Get
            Return Me.folioField
        End Get
        Set
            Me.folioField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ClientRef As String
        Get
            Return Me.clientRefField
        End Get
        Set
            Me.clientRefField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property VendorRef As String
        Get
            Return Me.vendorRefField
        End Get
        Set
            Me.vendorRefField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Voucher As String
        Get
            Return Me.voucherField
        End Get
        Set
            Me.voucherField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PaxName As String
        Get
            Return Me.paxNameField
        End Get
        Set
            Me.paxNameField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Amount As String
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Currency As String
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PaymentDate As String
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Comment As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SourceTID As String
        Get
            Return Me.sourceTIDField
        End Get
        Set
            Me.sourceTIDField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property InvoiceDate As String
        Get
            Return Me.invoiceDateField
        End Get
        Set
            Me.invoiceDateField = Value
        End Set
    End Property
End Class

''' <summary>
''' Acknowledgement of a transaction. DiscrepancyAmount and the two line lists are child elements,
''' while Type, Ref, ACK, ErrCode and TID are attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CTransactionACKERP
    
    ''' <summary>
    ''' Text taken as supplied, not computed from the accepted and rejected lines.
    ''' </summary>
    Private discrepancyAmountField As String
    
    ''' <summary>
    ''' Both line lists reuse CProductERP, so each accepted or rejected line can carry the full
    ''' product detail, including nested taxes and discounts.
    ''' </summary>
    Private acceptedLinesField() As CProductERP
    
    Private rejectedLinesField() As CProductERP
    
    Private typeField As String
    
    Private refField As String
    
    Private aCKField As String
    
    Private errCodeField As String
    
    Private tIDField As String
    
    ''' <summary>
    ''' Without XmlAttribute this is a &lt;DiscrepancyAmount&gt; child element and is omitted while
    ''' Nothing.
    ''' </summary>
    Public Property DiscrepancyAmount As String
        Get
            Return Me.discrepancyAmountField
        End Get
        Set
            Me.discrepancyAmountField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as &lt;AcceptedLines&gt;&lt;AcceptedLine .../&gt;&lt;/AcceptedLines&gt;. A line
    ''' placed in both arrays is written in both, since nothing here keeps them apart.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("AcceptedLine")>  _
    Public Property AcceptedLines As CProductERP()
        Get
            Return Me.acceptedLinesField
        End Get
        Set
            Me.acceptedLinesField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as &lt;RejectedLines&gt;&lt;RejectedLine .../&gt;&lt;/RejectedLines&gt;, using the
    ''' same CProductERP attributes as a Product element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("RejectedLine")>  _
    Public Property RejectedLines As CProductERP()
        Get
            Return Me.rejectedLinesField
        End Get
        Set
            Me.rejectedLinesField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Type As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Ref As String
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML name is ACK while the .NET name is Acknowledgement. Code reading the XML directly
    ''' must look for ACK, and renaming the property leaves the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("ACK")>  _
    Public Property Acknowledgement As String
        Get
            Return Me.aCKField
        End Get
        Set
            Me.aCKField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ErrCode As String
        Get
            Return Me.errCodeField
        End Get
        Set
            Me.errCodeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same mapping pattern: the XML attribute is TID, the property is TransactionId.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("TID")>  _
    Public Property TransactionId As String
        Get
            Return Me.tIDField
        End Get
        Set
            Me.tIDField = Value
        End Set
    End Property
End Class

''' <summary>
''' One product line. Ten nested members become child elements and eighteen strings become
''' attributes of the enclosing element. That element's name depends on the list holding it:
''' Product, AcceptedLine or RejectedLine.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CProductERP
    
    Private discountsField() As CDiscountERP
    
    Private taxesField() As CTaxERP
    
    Private feesField() As CFeeERP
    
    Private referencesField() As CReferenceERP
    
    Private servicesDataField() As CServiceDataERP
    
    Private remarksField() As CCommentERP
    
    Private additionalInfosField() As CAdditionalInfoERP
    
    ''' <summary>
    ''' A single nested object rather than a list, omitted while Nothing.
    ''' </summary>
    Private bookingInfoField As CBookingInfoERP
    
    Private productDetailListField() As CProductDetailERP
    
    Private publicAdministrationField As CPublicAdministration
    
    Private supplierSKUField As String
    
    Private customerSKUField As String
    
    Private eANField As String
    
    Private itemField As String
    
    ''' <summary>
    ''' Quantities and prices are text, and nothing computes Total from Qty and UnitPrice. Qty "3"
    ''' with UP "2.50" and Total "7.00" is kept exactly as given.
    ''' </summary>
    Private qtyField As String
    
    ''' <summary>
    ''' Serialized under the short name MU through MeasureUnit. OriginalMU keeps its own name as the
    ''' attribute.
    ''' </summary>
    Private muField As String
    
    Private originalMUField As String
    
    Private euField As String
    
    Private cuField As String
    
    Private uwField As String
    
    Private upField As String
    
    Private totalField As String
    
    Private netAmountField As String
    
    Private greenDotField As String
    
    Private priceCodeField As String
    
    Private commentField As String
    
    Private sourceLineNumberField As String
    
    Private customsRefField As String
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Discount")>  _
    Public Property Discounts As CDiscountERP()
        Get
            Return Me.discountsField
        End Get
        Set
            Me.discountsField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Tax")>  _
    Public Property Taxes As CTaxERP()
        Get
            Return Me.taxesField
        End Get
        Set
            Me.taxesField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee")>  _
    Public Property Fees As CFeeERP()
        Get
            Return Me.feesField
        End Get
        Set
            Me.feesField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Reference")>  _
    Public Property References As CReferenceERP()
        Get
            Return Me.referencesField
        End Get
        Set
            Me.referencesField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("ServiceData")>  _
    Public Property ServicesData As CServiceDataERP()
        Get
            Return Me.servicesDataField
        End Get
        Set
            Me.servicesDataField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Remark")>  _
    Public Property Remarks As CCommentERP()
        Get
            Return Me.remarksField
        End Get
        Set
            Me.remarksField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AdditionalInfo")>  _
    Public Property AdditionalInfos As CAdditionalInfoERP()
        Get
            Return Me.additionalInfosField
        End Get
        Set
            Me.additionalInfosField = Value
        End Set
    End Property
    
    Public Property BookingInfo As CBookingInfoERP
        Get
            Return Me.bookingInfoField
        End Get
        Set
            Me.bookingInfoField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as &lt;ProductDetailList&gt;&lt;ProductDetail .../&gt;&lt;/ProductDetailList&gt;,
    ''' omitted while Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ProductDetail")>  _
    Public Property ProductDetailList As CProductDetailERP()
        Get
            Return Me.productDetailListField
        End Get
        Set
            Me.productDetailListField = Value
        End Set
    End Property
    
    Public Property PublicAdministration As CPublicAdministration
        Get
            Return Me.publicAdministrationField
        End Get
        Set
            Me.publicAdministrationField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SupplierSKU As String
        Get
            Return Me.supplierSKUField
        End Get
        Set
            Me.supplierSKUField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CustomerSKU As String
        Get
            Return Me.customerSKUField
        End Get
        Set
            Me.customerSKUField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EAN As String
        Get
            Return Me.eANField
        End Get
        Set
            Me.eANField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Item As String
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Qty As String
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The attribute is renamed to MU, so the XML and .NET names differ, and renaming the property
    ''' does not change the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("MU")>  _
    Public Property MeasureUnit As String
        Get
            Return Me.muField
        End Get
        Set
            Me.muField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property OriginalMU As String
        Get
            Return Me.originalMUField
        End Get
        Set
            Me.originalMUField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EU As String
        Get
            Return Me.euField
        End Get
        Set
            Me.euField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CU As String
        Get
            Return Me.cuField
        End Get
        Set
            Me.cuField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property UW As String
        Get
            Return Me.uwField
        End Get
        Set
            Me.uwField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The XML attribute is UP; the name UnitPrice exists only in code.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute("UP")>  _
    Public Property UnitPrice As String
        Get
            Return Me.upField
        End Get
        Set
            Me.upField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Line total as text, not recomputed. NetAmount is a separate attribute that nothing derives
    ''' from it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Total As String
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NetAmount As String
        Get
            Return Me.netAmountField
        End Get
        Set
            Me.netAmountField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property GreenDot As String
        Get
            Return Me.greenDotField
        End Get
        Set
            Me.greenDotField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property PriceCode As String
        Get
            Return Me.priceCodeField
        End Get
        Set
            Me.priceCodeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Comment As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SourceLineNumber As String
        Get
            Return Me.sourceLineNumberField
        End Get
        Set
            Me.sourceLineNumberField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property CustomsRef As String
        Get
            Return Me.customsRefField
        End Get
        Set
            Me.customsRefField = Value
        End Set
    End Property
End Class

''' <summary>
''' Discount with its own tax list. It is used at document level (GlobalDiscounts) and per product
''' (Discounts), both times with the item name Discount.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CDiscountERP
    
    Private discountTaxesField() As CTaxERP
    
    Private qualifierField As String
    
    Private typeField As String
    
    Private rateField As String
    
    Private amountField As String
    
    ''' <summary>
    ''' Items reuse CTaxERP but are named DiscountTax, so the same tax class appears as &lt;Tax&gt;
    ''' elsewhere and as &lt;DiscountTax&gt; here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("DiscountTax")>  _
    Public Property DiscountTaxes As CTaxERP()
        Get
            Return Me.discountTaxesField
        End Get
        Set
            Me.discountTaxesField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Qualifier As String
        Get
            Return Me.qualifierField
        End Get
        Set
            Me.qualifierField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Type As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Rate and Amount are independent strings, and nothing computes one from the other. Rate "10"
    ''' with Amount "5.00" is kept as is.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Rate As String
        Get
            Return Me.rateField
        End Get
        Set
            Me.rateField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Amount As String
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
End Class

''' <summary>
''' Six attributes describing one tax. Base, Rate and Amount are text, so Amount is not checked
''' against Base times Rate: Base "100.00", Rate "21" and Amount "20.00" round-trip unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CTaxERP
    
    Private typeField As String
    
    Private rateField As String
    
    Private baseField As String
    
    Private amountField As String
    
    Private qualifierField As String
    
    Private descriptionField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Type As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Rate As String
        Get
            Return Me.rateField
        End Get
        Set
            Me.rateField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Base As String
        Get
            Return Me.baseField
        End Get
        Set
            Me.baseField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Amount As String
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Qualifier As String
        Get
            Return Me.qualifierField
        End Get
        Set
            Me.qualifierField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
End Class

''' <summary>
''' Fee entry used in FeesSummary and in each product's Fees, with seven string attributes and no
''' derived values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CFeeERP
    
    Private baseField As String
    
    Private typeField As String
    
    Private groupField As String
    
    Private descriptionField As String
    
    Private unitTaxField As String
    
    Private amountField As String
    
    ''' <summary>
    ''' Stored apart from UnitTax and Amount, and nothing ties the three together.
    ''' </summary>
    Private taxRateField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Base As String
        Get
            Return Me.baseField
        End Get
        Set
            Me.baseField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Type As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Group As String
        Get
            Return Me.groupField
        End Get
        Set
            Me.groupField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Description As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property UnitTax As String
        Get
            Return Me.unitTaxField
        End Get
        Set
            Me.unitTaxField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Amount As String
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TaxRate As String
        Get
            Return Me.taxRateField
        End Get
        Set
            Me.taxRateField = Value
        End Set
    End Property
End Class

End Namespace
